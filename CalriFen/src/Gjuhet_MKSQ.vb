' Holds the bilingual Macedonian and Albanian caption text that reports print, as assembly-wide
' string fields of a module. Most captions come in two shapes. A one-line form joins the Cyrillic
' and Albanian wording with "/" or " / ". A form whose name ends in 2Line, 2L or 2l uses vbCrLf to
' put the Albanian wording on its own row, for narrow header cells. Every value except _MKSQ_Den
' is built only from literals and vbCrLf when the module is first used. Because the fields are
' Friend and not ReadOnly, an assignment anywhere in the assembly changes the text for every later
' reader.
Option Compare Text

Imports Telerik.Reporting

Module Gjuhet_MKSQ

    '---------------------------------RAPORT KNIGOVODSTVO ARKA GJUHA MAKEDONSKI SHQIP KSH01-K01-01-------------------
    Friend _MKSQ_Rbr As String = "Рбр." & vbCrLf & "Nr."
    ''' <summary>
    ''' The colon belongs to the string, so text appended directly to it starts right after the
    ''' colon; the two-line form below has no colon.
    ''' </summary>
    Friend _MKSQ_DataLine As String = "Датум/Data:"
    Friend _MKSQ_Data2Line As String = "Датум" & vbCrLf & "Data"

    ''' <summary>
    ''' Pairs from here on repeat one pattern: the "Line" field stacks nothing and joins both
    ''' languages on one row, while the "2Line" field stacks them. Editing only one of a pair lets a
    ''' title and a header show different wording for the same term.
    ''' </summary>
    Friend _MKSQ_RazlikaLine As String = "Разлика / Dallimi"
    Friend _MKSQ_Razlika2Line As String = "Разлика " & vbCrLf & "Dallimi"

    Friend _MKSQ_PodgotvilLine As String = "Подготвил / Përpiloi,"
    Friend _MKSQ_Podgotvil2Line As String = "Подготвил" & vbCrLf & "Përpiloi"

    Friend _MKSQ_Opis2Line As String = "Опис" & vbCrLf & "Përshkrimi"
    Friend _MKSQ_OpisLine As String = "Опис / Përshkrimi"

    Friend _MKSQ_KontoLine As String = "Конто / Konto"
    Friend _MKSQ_Konto2Line As String = "Конто" & vbCrLf & "Konto"

    Friend _MKSQ_NazivNaKonto2Line As String = "Назив на Конто" & vbCrLf & "Emri i kontos"
    Friend _MKSQ_NazivNaKontoLine As String = "Назив на Конто / Emri i kontos"

    ''' <summary>
    ''' The trailing space after "Gjithsejt" is part of the value, so anything concatenated to it is
    ''' already separated by one space; trimming it would run the two together.
    ''' </summary>
    Friend _MKSQ_VkupnoLine As String = "Вкупно / Gjithsejt "
    Friend _MKSQ_Vkupno2Line As String = "Вкупно" & vbCrLf & "Gjithsejt"

    Friend _MKSQ_NalogZaKnizenjeLine As String = "Налог за книжење / Fleturdhëresë:"
    Friend _MKSQ_NalogZaKnizenje2Line As String = "Налог за книжење" & vbCrLf & "Fleturdhëresë"

    Friend _MKSQ_VrstaNaNalogLine As String = "Врста / Lloj"
    Friend _MKSQ_VrstaNaNalog2Line As String = "Врста" & vbCrLf & "Lloj"

    Friend _MKSQ_DatumNaNalogLine As String = "Датум на Налог / Data e feltëur."
    Friend _MKSQ_DatumNaNalog2Line As String = "Датум на Налог" & vbCrLf & "Data e feltëur."

    Friend _MKSQ_BrNalogLine As String = "Бр. / Nr."
    Friend _MKSQ_BrNaNalog2Line As String = "Бр." & vbCrLf & "Nr."

    ''' <summary>
    ''' No trailing space after the colon, so _MKSQ_Strana &amp; "3" renders as "Страна/Faqe:3".
    ''' </summary>
    Friend _MKSQ_Strana As String = "Страна/Faqe:"
    Friend _MKSQ_DatumDO As String = "Датим до/Data deri:"
    Friend _MKSQ_DatumOD As String = "Датим од/Data prej"

    Friend _MKSQ_Deponent As String = "Депонент/Deponues:"
    Friend _MKSQ_Ziro As String = "Жиро/Xh.llog.:"
    Friend _MKSQ_EDB As String = "ЕДБ/NVT :"

    ''' <summary>
    ''' Report titles put uppercase Cyrillic on the first row and uppercase Albanian on the second,
    ''' so a title box needs room for two rows to show the Albanian line.
    ''' </summary>
    Friend _MKSQ_Finansiska_Kartica As String = "ФИНАНСИСКА КАРТИЦА" & vbCrLf & "KARTELA FINANCIARE"
    Friend _MKSQ_MesecenRaport As String = "МЕСЕЧЕН РЕПОРТ" & vbCrLf & "RAPORT MUJOR"

    Friend _MKSQ_Org_EdLine As String = "Орг. Единица / Njësia Org."
    ''' <summary>
    ''' Unlike most pairs, the two-line form is an abbreviation ("ОЕ" over "Nj.Org") rather than the
    ''' one-line wording split in two, so the two forms differ in length as well as layout.
    ''' </summary>
    Friend _MKSQ_Org_Ed2Line As String = "ОЕ" & vbCrLf & "Nj.Org"

    Friend _MKSQ_TipDokLine As String = "Тип / Lloj"
    Friend _MKSQ_TipDok2Line As String = "Тип" & vbCrLf & "Lloj"

    Friend _MKSQ_KlientLine As String = "Клиент / Klienti"
    Friend _MKSQ_Klient2Line As String = "Клиент" & vbCrLf & "Klienti"

    ''' <summary>
    ''' The runs of spaces around the slash are part of the value, so this label is wider than one
    ''' with single spaces.
    ''' </summary>
    Friend _MKSQ_ImeLine As String = "ИМЕ    /     EMRI"
    Friend _MKSQ_Ime2Line As String = "ИМЕ" & vbCrLf & "EMRI"

    Friend _MKSQ_ZaklucenList As String = "ЗАКЛУЧЕН ЛИСТ / LISTA PËRMBYLLËSE"


    Friend _MKSQ_AnalitikaLine As String = "Аналитика / Analitika"
    Friend _MKSQ_Analitika2Line As String = "Аналитика" & vbCrLf & "Analitika"

    Friend _MKSQ_SintetikaLine As String = "Синтетика / Sintetik"
    Friend _MKSQ_Sintetika2Line As String = "Синтетика" & vbCrLf & "Sintetik"

    Friend _MKSQ_Grupa2Line As String = "Група" & vbCrLf & "Grupa"
    Friend _MKSQ_GrupaLine As String = "Група / Grupa"

    Friend _MKSQ_Klasa2Line As String = "Класа" & vbCrLf & "Klasa"
    Friend _MKSQ_KlasaLine As String = "Класа / Klasa"

    ''' <summary>
    ''' Debit and credit headers for opening, current, total and balance amounts; each of these
    ''' eight stacks Cyrillic over Albanian and has no one-line twin in this group.
    ''' </summary>
    Friend _MKSQ_PocetnoDolzi As String = "Почетно Должи" & vbCrLf & "Fillim Debi"
    Friend _MKSQ_PocetnoPobaruva As String = "Почетно Побарува" & vbCrLf & "Fillim Kredi"
    Friend _MKSQ_TekovnoDolzi As String = "Тековно Должи" & vbCrLf & "Momnet. Debi"
    Friend _MKSQ_TekovnoPobaruva As String = "Тековно Побарува" & vbCrLf & "Moment. Kredi"

    Friend _MKSQ_VkupnoDolzi As String = "ВкупноДолжи" & vbCrLf & "Gjith. Debi"
    Friend _MKSQ_VkupnoPobaruva As String = "Вкупно Побарува" & vbCrLf & "Gjith. Kredi"

    Friend _MKSQ_SaldoDolzi As String = "Салдо Должи" & vbCrLf & "Saldo Debi"
    Friend _MKSQ_SaldoPobaruva As String = "Салдо Побарува" & vbCrLf & "Saldo Kredi"

    Friend _MKSQ_DolziLine As String = "Должи / Debi"
    Friend _MKSQ_Dolzi2Line As String = "Должи" & vbCrLf & "Debi"

    Friend _MKSQ_PobaruvaLine As String = "Побарува / Kredi"
    Friend _MKSQ_Pobaruva2Line As String = "Побарува" & vbCrLf & "Kredi"

    Friend _MKSQ_SaldoLine As String = "Салдо / Saldo"
    Friend _MKSQ_Saldo2Line As String = "Салдо" & vbCrLf & "Saldo"

    Friend _MKSQ_KarticaNaKonta As String = "Картица на Конта / Kartela e Kontove"
    Friend _MKSQ_GlavnaKniga As String = "Главна Книга / Libri Kryesor"
    Friend _MKSQ_ListaNaKonta As String = "Листа на конта / Lista e kontove"

    Friend _MKSQ_PoMesec As String = "по месец / sipas muajit"

    Friend _MKSQ_CenaBezDDV As String = "Цена без ДДВ" & vbCrLf & "Çmimi pa TVSH"
    Friend _MKSQ_CenaSoDDV As String = "Цена " & vbCrLf & "Çmimi "
    Friend _MKSQ_DDVPosto As String = "ДДВ%" & vbCrLf & "TVSH%"

    Friend _MKSQ_DDV2Line As String = "ДДВ" & vbCrLf & "TVSH"
    Friend _MKSQ_DDVLine As String = "ДДВ / TVSH"

    Friend _MKSQ_Dospeva As String = "Досп./Mbrinë :"
    ''' <summary>
    ''' The rates are written into the text, so a change to a VAT rate used in calculations leaves
    ''' these captions as they are until they are edited too.
    ''' </summary>
    Friend _MKSQ_DDV18Posto As String = "ДДВ/TVSH 18%:"
    Friend _MKSQ_DDV5Posto As String = "ДДВ/TVSH 5%:"
    Friend _MKSQ_DDV8Posto As String = "ДДВ/TVSH 8%:"
    Friend _MKSQ_DDV10Posto As String = "ДДВ/TVSH 10%:"
    Friend _MKSQ_DDV8Posto2Line As String = "ДДВ 8%" & vbCrLf & "TVSH 8%:"

    ''' <summary>
    ''' Unlike every other field, the currency label is copied from My.Settings.Prg_Valuta when the
    ''' module's fields are initialized on first use; a later change to that setting is not seen
    ''' here unless code assigns this field again.
    ''' </summary>
    Friend _MKSQ_Den As String = My.Settings.Prg_Valuta

    Friend _MKSQ_RabatLine As String = "Рабат / Rabat :"
    Friend _MKSQ_Rabat2Line As String = "Рабат" & vbCrLf & "Rabat"

    Friend _MKSQ_Edmera As String = "Ед.мера / Nj.mat"
    Friend _MKSQ_Edmera2Line As String = "Ед.мера" & vbCrLf & "Nj.mat"

    Friend _MKSQ_GodinaLine As String = "Година/Viti :"

    Friend _MKSQ_Imenuvanje As String = "Именување  /  Emërtimi"

    Friend _MKSQ_IntBr As String = "Инт.бр./Nr.int.:"

    Friend _MKSQ_IznosSoDDV2Line As String = "Износ" & vbCrLf & "Vlera"

    Friend _MKSQ_Kolicina As String = "Кол." & vbCrLf & "Sasia"

    Friend _MKSQ_Mesec As String = "Месец/Muaji :"

    Friend _MKSQ_Osnovica As String = "Основица/Baza"

    Friend _MKSQ_Primil As String = "Примил/Pranoi"
    Friend _MKSQ_Podgotvil As String = "Подготвил/Përpiloi"

    Friend _MKSQ_RabatPosto2Line As String = "Рабат %" & vbCrLf & "Rabat %"

    Friend _MKSQ_Rok As String = "Рок/Afati:"

    Friend _MKSQ_Shifra As String = "Шифра" & vbCrLf & "Shifra"

    Friend _MKSQ_ZaNaplata As String = "За наплата/Për pagesë:"

    Friend _MKSQ_Kupuvac As String = "Купуач/Blerësi:"

    Friend _MKSQ_dobavuvac As String = "Добавувач/Furnitor:"
    Friend _MKSQ_dobavuvac2L As String = "Добав." & vbCrLf & "Furn."

    Friend _MKSQ_Kupuvac2L As String = "Купувач" & vbCrLf & "Blerësi"

    Friend _MKSQ_komercialist As String = "Комерциалист/Komercialist:"
    Friend _MKSQ_komercialist2L As String = "Комерц." & vbCrLf & "Komerci."

    Friend _MKSQ_dobavuvac_Ime As String = "Добавувач/Shitësi:"

    Friend _MKSQ_Dena As String = "Дена/Ditë"

    Friend _MKSQ_ZaostanatDolg As String = "Заостанат Долг/Borxhi :"

    Friend _MKSQ_Predal As String = "Предал/Dorëzoi,"
    Friend _MKSQ_Uplatil As String = "Уплатил/Pagoi,"

    ''' <summary>
    ''' Two-row report titles for sold items and the item catalog; the Albanian line follows vbCrLf.
    ''' </summary>
    Friend _MKSQ_IzveshtajzaProdadeniArtikli As String = "Извештај на продадени артикли" & vbCrLf & "Raport për artikujt e shitur"
    Friend _MKSQ_KatalogNaArtikli As String = "Каталог на Артикли" & vbCrLf & "Katallogu i artikujve"

    Friend _MKSQ_IzlezniFakturi As String = "Излезни Фактури" & vbCrLf & "Faturat dalëse"
    Friend _MKSQ_Fakturа2Line As String = "Фактура:" & vbCrLf & "Fatura :"
    Friend _MKSQ_Fakturа As String = "Фактура/Fatura :"

    Friend _MKSQ_ProdVred As String = "Прод. Вред." & vbCrLf & "Vlera Shit."
    Friend _MKSQ_ProdVredbezDDV As String = "Вред. без ДДВ" & vbCrLf & "Shit. pa TVSH"
    Friend _MKSQ_Usluga As String = "Услуга" & vbCrLf & "Shërbime"
    Friend _MKSQ_Mesto As String = "Место/Vendi "

    Friend _MKSQ_DevIznos As String = "Дев.Износ/Vlera dev."
    Friend _MKSQ_DevIznosl2 As String = "Дев.Износ" & vbCrLf & "Vlera dev."

    Friend _MKSQ_IzdadenoOd As String = "Изд.Од/Lëshuar nga:"
    Friend _MKSQ_Fakturiral As String = "Фактурирал/Faturoi"

    ''' <summary>
    ''' Only the Albanian row ends with "nr.", so a number appended to the value lands on the second
    ''' row: _MKSQ_Ispratnica &amp; "15" ends in "nr.15".
    ''' </summary>
    Friend _MKSQ_Ispratnica As String = "Испратница" & vbCrLf & "Fletdërgesë nr."

    Friend _MKSQ_Poracka As String = "Порачка" & vbCrLf & "Porosi nr."

    Friend _MKSQ_FakturaFiskalna As String = "Фактура/Фискална" & vbCrLf & "Fature/Fiskale :"

    Friend _MKSQ_Valuta As String = "Валута/Valuta "
    Friend _MKSQ_Kurs As String = "Курс/Kursi "
    Friend _MKSQ_Kurs2l As String = "Курс" & vbCrLf & "Kursi"

    Friend _MKSQ_DenarskiIznos2l As String = "Ден. Износ" & vbCrLf & "Vlera me den"

    ''' <summary>
    ''' vbCrLf appears three times, giving four rows (Cyrillic quantity, Cyrillic package, Albanian
    ''' quantity, Albanian package), so its header cell must fit twice the height of the usual
    ''' two-row headers.
    ''' </summary>
    Friend _MKSQ_kolicinaPaket As String = "Кол." & vbCrLf & "Пакет" & vbCrLf & "Sasia" & vbCrLf & "Paket"

    Friend _MKSQ_KasaPrimi As String = "Каса Прими / Arka Pranon"
    Friend _MKSQ_KasaIsplati As String = "Каса Исплати / Arka Dorëzon"

    Friend _MKSQ_Kasier As String = "Касиер/Arkëtar"

    Friend _MKSQ_IznosLine As String = "Износ / Shuma "
    Friend _MKSQ_Iznos2Line As String = "Износ" & vbCrLf & "Shuma"

    Friend _MKSQ_Potpis As String = "Потпис / Nënshkrimi "
    Friend _MKSQ_Potpis2Line As String = "Потпис" & vbCrLf & "Nënshkrimi"

    ''' <summary>
    ''' The one-line form joins two captions with " | " and ends with ": ", so an appended number is
    ''' spaced from the colon; the two-line form puts both Cyrillic captions on row one and both
    ''' Albanian captions on row two.
    ''' </summary>
    Friend _MKSQ_ProFakturaLine As String = "Про-Фактура/Pro-Faturë | Понуда/Ofertë : "
    Friend _MKSQ_ProFaktura2Line As String = "Про-Фактура / Понуда" & vbCrLf & "Pro-Faturë / Ofertë"

    Friend _MKSQ_Kolicina_Popis As String = "Количина попис" & vbCrLf & "Sasia me Regj."
    Friend _MKSQ_Kolicina_Momentalno As String = "Момент. Кол." & vbCrLf & "Sasia momentale"
    ''' <summary>
    ''' Same text as _MKSQ_Razlika2Line, but a separate field, so editing one leaves the other
    ''' unchanged.
    ''' </summary>
    Friend _MKSQ_Kolicina_Razlika As String = "Разлика" & vbCrLf & "Dallimi"
    Friend _MKSQ_Iznos_Razlika As String = "Износ Разлика" & vbCrLf & "Vlera dallimi"

    Friend _MKSQ_KontrolenPopis As String = "Контролен Попис" & vbCrLf & "Regjistrim Kontrollues"

    Friend _MKSQ_Obrazlozenie As String = "Образложение/Përshkrimi :"

    ''' <summary>
    ''' Payroll captions start here: the title uses two rows, while the prompts below are single
    ''' rows, most ending in a colon.
    ''' </summary>
    Friend _MKSQ_DetalnaPresmetkaTitulli As String = "Пресметка на плата за вработен" & vbCrLf & "Perllogaritja e Rroges per puntorin"
    Friend _MKSQ_BrutoPlata As String = "Бруто Плата / Rroga Bruto :"
    Friend _MKSQ_Casa As String = "Часа/Ore :"
    Friend _MKSQ_DanocnoOsloboduvanje As String = "Дан. Ослоб./Lirim tatimi :"
    Friend _MKSQ_Koeficient As String = "Коефициент/Koeficient:"
    Friend _MKSQ_Koef As String = "Коеф./Koef.:"
    Friend _MKSQ_DatumVrabot As String = "Д. Вработ. /D. Punsim.:"
    Friend _MKSQ_DrugiOdbitoci As String = "Други Одбитоци/Zbritje tjera:"
    Friend _MKSQ_EMBG As String = "ЕМБГ/NPiQ :"
    Friend _MKSQ_KlasenRakovoditel As String = "Класен Раководител/Kujdestar Klase:"
    Friend _MKSQ_KombinParalelka As String = "Комб.Паралелка / Paralele e komb.:"
    Friend _MKSQ_MinatTrud As String = "Минат труд / Puna e kaluar:"
    Friend _MKSQ_Neto As String = "Нето / Neto :"
    Friend _MKSQ_NetoZaIsplata As String = "Нето за исп. / Neto pages :"
    Friend _MKSQ_Osiguruvanje As String = "Осигурување / Sigurimi :"
    Friend _MKSQ_OsnovnaBrutoPlata As String = "Осн. Бруто плата / Rroga Bruto bazë"
    Friend _MKSQ_PersonalenDanok As String = "Персонален Данок / Tatimi Personal :"
    Friend _MKSQ_PrekuvremenaRabota As String = "Прекувремена Работа / Punë jasht orarit:"
    Friend _MKSQ_Prezime As String = "Презиме / Mbiemri :"
    Friend _MKSQ_PridDopolnitelnoZO As String = "Придонеси ДЗО / Sigurimi SHSH:"
    Friend _MKSQ_PridonesiPIO As String = "Придонеси ПИО / Sigurimi FPI:"
    Friend _MKSQ_PridonesiVRB As String = "Придонеси Врб. / Sigurimi pun.:"
    Friend _MKSQ_PridonesiZO As String = "Придонеси ЗО / Sigurimi Shën.:"
    Friend _MKSQ_RabCasovi As String = "Раб. час / Orë pune:"
    Friend _MKSQ_RabCasoviBol As String = "Раб. час Бол. / Orë pune P.M."
    Friend _MKSQ_RabDena As String = "Раб. дена / Ditë Pune"
    Friend _MKSQ_Sindikat As String = "Синдикат / Sindikat:"
    ''' <summary>
    ''' Holds the same text as _MKSQ_Osiguruvanje; both have to be edited to keep the captions
    ''' identical.
    ''' </summary>
    Friend _MKSQ_Osiguruvawe As String = "Осигурување / Sigurimi :"
    Friend _MKSQ_Sponzorstva As String = "Спонзорства / Sponzorime :"
    Friend _MKSQ_SudskaZabrana As String = "Судска Забрана / Ndalesa Gjygji:"
    Friend _MKSQ_Uslovi As String = "Услови / Kushte"
    Friend _MKSQ_VidBoleduvanje As String = "Вид бол. / Lloj. P.M."
    Friend _MKSQ_VkupnoOdbitoci As String = "Вкупно одбитоци / Gjithsej ndalesa:"
    Friend _MKSQ_VkupnoPridonesi As String = "Вкупно Придонеси / Gjithsej tatime :"
    Friend _MKSQ_VredBod As String = "Вред. бод / Vlera e pikës:"

    ''' <summary>
    ''' Short year, month and document-number labels for compact cells.
    ''' </summary>
    Friend _MKSQ_God As String = "Год/Vit"
    Friend _MKSQ_Mes As String = "Мес/Muaj"
    Friend _MKSQ_Brdok As String = "Бр. Док./Nr. dok:"

    Friend _MKSQ_PLanCena As String = "План Цена / Çmini Plan."
    Friend _MKSQ_PLanCena2Line As String = "План Цена" & vbCrLf & "Çmimi Plan."

    Friend _MKSQ_PLanIznos As String = "План Износ / Shuma Plan."
    Friend _MKSQ_PLanIznos2Line As String = "План Износ" & vbCrLf & "Shuma Plan."

    Friend _MKSQ_Normativ As String = "НОРМАТИВ / NORMATIV"
    Friend _MKSQ_Normativ2Line As String = "НОРМАТИВ" & vbCrLf & "NORMATIV"

    Friend _MKSQ_Zaliha_Na_Artikli As String = "Залиха на Артикли" & vbCrLf & "Stoku i Artikujve"

    Friend _MKSQ_Vlez2L As String = "Влез" & vbCrLf & "Hyrje"
    Friend _MKSQ_Izlez2L As String = "Излез" & vbCrLf & "Dalje"
    Friend _MKSQ_Zaliha2L As String = "Залиха" & vbCrLf & "Mbetje"

    Friend _MKSQ_PriemniListi As String = "Приемни Листи   /  Dokumentat Hyrëse"

    Friend _MKSQ_IspratniciListi As String = "Лиспратници  /  Fletëdërgesa"

    Friend _MKSQ_OpremaInventar2L As String = "Сур.Мат." & vbCrLf & "Mater."

    Friend _MKSQ_Troshoci2L As String = "Трошоци" & vbCrLf & "Harxhime"

    Friend _MKSQ_BrFak2L As String = "Бр.Фак." & vbCrLf & "Nr.Fat."
    Friend _MKSQ_BrIsp2L As String = "Бр.Исп." & vbCrLf & "Nr.Isp."
    Friend _MKSQ_NabBezDDV2L As String = "Наб.безДДВ" & vbCrLf & "Fur.paTVSH"
    Friend _MKSQ_NabDDV2L As String = "Наб ДДВ" & vbCrLf & "Fur.TVSH"
    Friend _MKSQ_NabVkup2L As String = "Наб.Вкуп" & vbCrLf & "Fur.Gjith."
    Friend _MKSQ_Marza2L As String = "Маржа" & vbCrLf & "Marzha"
    Friend _MKSQ_ProdBezDDV2L As String = "Прод.безДДВ" & vbCrLf & "shit.paTVSH"
    Friend _MKSQ_ProdDDV2L As String = "Прод.ДДВ" & vbCrLf & "shit.TVSH"
    Friend _MKSQ_ProdVkup2L As String = "Прод.Вкуп." & vbCrLf & "shit.Gjith."
    Friend _MKSQ_Cena As String = "Цена / Çmimi"
    Friend _MKSQ_Cena2L As String = "Цена" & vbCrLf & "Çmimi"
    ''' <summary>
    ''' Same text as _MKSQ_Iznos2Line, held in a separate field.
    ''' </summary>
    Friend _MKSQ_Iznos2L As String = "Износ" & vbCrLf & "Shuma"

    ''' <summary>
    ''' The Albanian row begins with a space that is part of the value, so that row is indented by
    ''' one character.
    ''' </summary>
    Friend _MKSQ_Procent_Kalo2L As String = "% на Кало" & vbCrLf & " % е mbeturina"
    Friend _MKSQ_Merena_Koliccina2L As String = "Мерена Колич." & vbCrLf & "Sasia e matur"

    Friend _MKSQ_plateno As String = "Платено/Paguar :"

    Friend _MKSQ_Model As String = "Модел/Model"
    Friend _MKSQ_Model2L As String = "Модел" & vbCrLf & "Model"

    Friend _MKSQ_Artikli_Poracka As String = "Артикли Порачки" & vbCrLf & "Artikujt Porosi"

    Friend _MKSQ_Momentalna_Zaliha As String = "Моментална залиха / Sasia Momentale"
    Friend _MKSQ_Momentalna_Zaliha2L As String = "Моментална залиха" & vbCrLf & "Sasia Momentale"
    Friend _MKSQ_Nab_Cena As String = "Наб. Цена" & vbCrLf & "Çmimi Furn."
    Friend _MKSQ_Nab_Iznos As String = "Наб. Вред" & vbCrLf & "Vlera Furn."

    ''' <summary>
    ''' Both fields hold the same one-row text with no vbCrLf, so choosing the "2l" name does not
    ''' give a two-row header here; the next pair returns to the usual split.
    ''' </summary>
    Friend _MKSQ_Pos_PosOdbitoci2l As String = "% H2O"
    Friend _MKSQ_Pos_PosOdbitoci As String = "% H2O"
    Friend _MKSQ_Pos_PostoOdbitoci2l As String = "% Одбитоци" & vbCrLf & "% Ndalesa"
    Friend _MKSQ_Pos_PostoOdbitoci As String = "% Одбитоци / % Ndalesa"

    Friend _MKSQ_Odbitoci2l As String = "Одбитоци" & vbCrLf & "Ndalesa"
    Friend _MKSQ_Odbitoci As String = "Одбитоци / Ndalesa"

    ''' <summary>
    ''' Pairs the Cyrillic "Износ" with the Albanian "Vlera", while _MKSQ_Iznos2Line pairs the same
    ''' Cyrillic word with "Shuma", so the field a report reads decides which Albanian term is
    ''' shown.
    ''' </summary>
    Friend _MKSQ_Vlera2l As String = "Износ" & vbCrLf & "Vlera"
    Friend _MKSQ_Vlera As String = "Износ / Vlera"

    Friend _MKSQ_Isplata2l As String = "Исплата" & vbCrLf & "Pagesë"
    Friend _MKSQ_Isplata As String = "Исплата / Pagesë"

    Friend _MKSQ_NazivDokument2l As String = "Назив Док." & vbCrLf & "Emri Dok."

    ''' <summary>
    ''' Totals for stock in, out and remaining, each in a one-row and a two-row form.
    ''' </summary>
    Friend _MKSQ_VkupnoVlez As String = "Вкупно Влез / Gjith. Hyrje"
    Friend _MKSQ_VkupnoVlez2l As String = "Вкупно Влез" & vbCrLf & "Gjith. Hyrje"

    Friend _MKSQ_CkupnoIzlez As String = "Вкупно Излез / Gjith. Dalje"
    Friend _MKSQ_VkupnoIzlez2l As String = "Вкупно Излез" & vbCrLf & "Gjith. Dalje"

    Friend _MKSQ_VkupnoZal As String = "Вкупно залиха / Gjith. mbetje"
    Friend _MKSQ_VkupnoZal2l As String = "Вкупно Залиха" & vbCrLf & "Gjith. mbetje"

    ''' <summary>
    ''' The one-line form ends with ": ", so an item name appended to it is spaced from the colon;
    ''' the two-line form spells the words out in full and has no colon.
    ''' </summary>
    Friend _MKSQ_ImeArt As String = "Име на арт. / Emri Art: "
    Friend _MKSQ_ImeArt2l As String = "Име на артикал" & vbCrLf & "Emri Artikullit"

    ''' <summary>
    ''' The one-line form keeps a trailing space, so appended text starts one space after "Gjendja".
    ''' </summary>
    Friend _MKSQ_Sostojba As String = "Состојба / Gjendja "
    Friend _MKSQ_Sostojba2l As String = "Состојба" & vbCrLf & "Gjendja"

End Module

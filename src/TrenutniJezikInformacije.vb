Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable


    'PRIVATE VAR-ovi

#Region "Privatne varijable"


    ' VarijableZaNeburzovanePodatke
    Private _Veznik As String = "i"
    ''' <summary>
    ''' Each number word has a second field whose name ends in M. For milijarda, both fields hold
    ''' the same text. _Veznik above matches the String column of the same name in the languages
    ''' table.
    ''' </summary>
    Private _Sto As String = "sto"
    ''' <summary>
    ''' Like every number word in this group, _StoM has no leading or trailing space, so code that
    ''' joins it to other words or to _Veznik must add the spaces itself; joining "tri" and this
    ''' value with no separator gives "tristotine".
    ''' </summary>
    Private _StoM As String = "stotine"
    ''' <summary>
    ''' _Tisuca and _TisucaM differ only in their last two letters, ća against će. They are separate
    ''' String fields, so correcting one form leaves the other untouched.
    ''' </summary>
    Private _Tisuca As String = "tisuća"
    Private _TisucaM As String = "tisuće"
    ''' <summary>
    ''' _Milion and _MilionM share the stem milijun. The M field is the longer of the two and adds a
    ''' final a: 8 characters against 7.
    ''' </summary>
    Private _Milion As String = "milijun"
    Private _MilionM As String = "milijuna"
    Private _Milijarda As String = "milijarda"
    Private _MilijardaM As String = "milijarda"

    ''' <summary>
    ''' Offers and invoices each have their own field, even though the text is the same. Either one
    ''' can be changed without affecting the other.
    ''' </summary>
    Private _PonudeIzradioTekst As String = "Izradio : "
    ''' <summary>
    ''' Both Izradio values have a space on each side of the colon, 10 characters in all. A name
    ''' appended to either one therefore lands one space past the colon.
    ''' </summary>
    Private _FaktureIzradioTekst As String = "Izradio : "

    ''' <summary>
    ''' Texts that end in ": " or in a space keep that ending as part of the value. Anything
    ''' appended to them follows it directly, so trimming the ending would run the two together.
    ''' </summary>
    Private _PozivNaBroj As String = "Mod. i poz. na br. : "
    ''' <summary>
    ''' _VALUTA_TEXT is 9 characters: the word, a space, the colon and a final space.
    ''' _ValutaPlacanja and _Global_ValutaPlacanja hold longer texts in their own fields, so
    ''' changing this one leaves them as they are.
    ''' </summary>
    Private _VALUTA_TEXT As String = "Valuta : "
    ''' <summary>
    ''' The spaces before the colon belong to the text and are output with it.
    ''' </summary>
    Private _TECAJ_TEXT As String = "Tečaj   : "
    ''' <summary>
    ''' _IBAN_TEXT and _SWIFT_TEXT follow the same " : " pattern as the other _TEXT fields.
    ''' _Global_IBAN and _Global_SWIFT hold the bare words with no colon, so only the _TEXT forms
    ''' already end in a separator.
    ''' </summary>
    Private _IBAN_TEXT As String = "IBAN : "
    Private _SWIFT_TEXT As String = "SWIFT : "

    ''' <summary>
    ''' _OIB_TEXT is the colon form of the bare "OIB" in _Global_OIB. The two differ by the trailing
    ''' " : ", so they are not interchangeable where a value follows the label.
    ''' </summary>
    Private _OIB_TEXT As String = "OIB : "
    ''' <summary>
    ''' Same spacing pattern as _OIB_TEXT. The label keeps the space inside "PDV ID", and the value
    ''' ends in " : ".
    ''' </summary>
    Private _PDV_ID As String = "PDV ID : "
    ''' <summary>
    ''' Both headings end with a space after "br.", so a number appended to them stays separated.
    ''' </summary>
    Private _BrojRacuna As String = "RAČUN br. "
    ''' <summary>
    ''' Neither heading has a colon; the number follows "br. " directly. "PONUDA br. " followed by
    ''' 12 gives "PONUDA br. 12".
    ''' </summary>
    Private _BrojPonude As String = "PONUDA br. "

    ''' <summary>
    ''' "Dev.rn. : " has no space after its inner periods, only on both sides of the colon.
    ''' _ZiroRacun below uses a different style with no colon at all.
    ''' </summary>
    Private _DevizniRacun As String = "Dev.rn. : "
    ''' <summary>
    ''' This value is lowercase and ends in one space with no colon. An appended account number
    ''' reads "ž.r. " followed directly by the digits.
    ''' </summary>
    Private _ZiroRacun As String = "ž.r. "
    ''' <summary>
    ''' Both Robu texts end in a bare colon with no space after it. Text appended directly would
    ''' touch the colon, unlike the " : " labels above.
    ''' </summary>
    Private _RobuPredao As String = "Robu predao :"
    Private _RobuPreuzeo As String = "Robu preuzeo :"

    ''' <summary>
    ''' The five totals labels from here to _IznosUkupno are stored in capitals and end in " :" with
    ''' no trailing space. Anything that places an amount right after them has to supply the gap
    ''' itself.
    ''' </summary>
    Private _DokumentUkupno As String = "UKUPNO ZA PLATITI :"
    Private _RabatUkupno As String = "RABAT :"
    Private _PopustUkupno As String = "POPUST :"
    ''' <summary>
    ''' _PorezKolona and _Global_Porez hold the same word in mixed case and without the colon. Each
    ''' is a separate field.
    ''' </summary>
    Private _PorezUkupno As String = "POREZ :"
    Private _IznosUkupno As String = "UKUPNO :"
    ''' <summary>
    ''' Both carry-over texts end in three spaces. Those spaces are part of the value and are output
    ''' with it.
    ''' </summary>
    Private _PrenosNaSljedecuStranu = "Prijenos na sljedeću stranicu   "

    Private _DonosSaPrethodneStrane As String = "Donos sa prethodne stranice   "

    ''' <summary>
    ''' The trailing space keeps an appended page number apart: "Stranica " &amp; 3 gives "Stranica
    ''' 3". _GlobalIspis_Stranica holds the same word without the space.
    ''' </summary>
    Private _Stranica As String = "Stranica "

    ''' <summary>
    ''' Ends in " : ", like the _TEXT labels. _Global_NacinPlacanja holds the same two words with no
    ''' colon and no trailing space.
    ''' </summary>
    Private _NacinPlacanja As String = "Način plaćanja : "

    ''' <summary>
    ''' Stored entirely in capitals, with no punctuation or padding. Any spacing around it comes
    ''' from wherever it is placed.
    ''' </summary>
    Private _Storno As String = "STORNO"
    ''' <summary>
    ''' The three Porez column captions are "Porez", "Porez iznos" and "Ukupno". The last has the
    ''' same text as _Global_Ukupno but lives in its own field.
    ''' </summary>
    Private _PorezKolona As String = "Porez"
    Private _PorezIznosKolona As String = "Porez iznos"
    Private _PorezPlusIznosKolona As String = "Ukupno"
    ''' <summary>
    ''' _Iznos holds the mixed-case caption, and _IznosIznos on the next line holds the capitalised
    ''' label with " :". They are two separately stored texts; neither is derived from the other.
    ''' </summary>
    Private _Iznos As String = "Iznos"
    Private _IznosIznos As String = "IZNOS :"

    ''' <summary>
    ''' This caption abbreviates with a period and no following space, so "Nab.cijena" is one
    ''' unbroken token of 10 characters.
    ''' </summary>
    Private _NabavnaCijena As String = "Nab.cijena"
    ''' <summary>
    ''' _GlobalIspis_CijMinusPopust holds the same text, "Cij.-Rab.". Editing this field does not
    ''' change that one.
    ''' </summary>
    Private _CijenaMinusRabat As String = "Cij.-Rab."
    Private _RabatIznos As String = "Rabat"
    ''' <summary>
    ''' Each Rabat and Popust pair has an amount caption and a percent caption. The percent form
    ''' adds " (%)": a space, then the sign in parentheses.
    ''' </summary>
    Private _RabatPosto As String = "Rabat (%)"
    Private _PopustIznos As String = "Popust"
    Private _PopustPosto As String = "Popust (%)"

    ''' <summary>
    ''' These column captions repeat some of the _Global_ captions, such as Cijena, Količina and
    ''' Šifra. They are separate fields, so each set can hold its own text.
    ''' </summary>
    Private _Cijena As String = "Cijena"
    ''' <summary>
    ''' Same text as _Global_Kolicina. The value contains č, which is a character outside ASCII.
    ''' </summary>
    Private _Kolicina As String = "Količina"
    ''' <summary>
    ''' "Mjera" is shorter than _Global_MjernaJedinica. _GlobalIspis_Mjera holds the same five
    ''' letters in a third, independent field.
    ''' </summary>
    Private _MjernaJedinica As String = "Mjera"
    ''' <summary>
    ''' Ends in a period with no trailing space or colon, so nothing separates it from text appended
    ''' after it.
    ''' </summary>
    Private _KataloskiBroj As String = "Kat.br."
    ''' <summary>
    ''' The slash has a space on each side. Those spaces are part of the stored value and show
    ''' wherever the caption is drawn.
    ''' </summary>
    Private _NazivArtikla As String = "Naziv artikla / usluge"


    ''' <summary>
    ''' Same text as _Global_Sifra. It starts with Š, so its first character is outside ASCII.
    ''' </summary>
    Private _Sifra As String = "Šifra"
    ''' <summary>
    ''' "Rbr." here ends in a period, while _GlobalIspis_Rbr holds "Rbr" without one. The two are
    ''' separate fields.
    ''' </summary>
    Private _Rbr As String = "Rbr."

    ''' <summary>
    ''' The colon form of the bare letters held in _Global_MB.
    ''' </summary>
    Private _MB As String = "MB : "
    ''' <summary>
    ''' Ends in a colon with no space after it. _ValutaPlacanja on the next line ends in " : "
    ''' instead.
    ''' </summary>
    Private _DatumIsporuke As String = "Datum isporuke :"
    Private _ValutaPlacanja As String = "Valuta plaćanja : "


    'Varijable za potrebe forme GlobalneVarijable
    Private _Global_Adresa As String = "Adresa"
    ''' <summary>
    ''' _frmGlavna_mnArtikli and _frmGraf_tvwArtikli hold the same word. Each of the three is a
    ''' separate field and can be translated on its own.
    ''' </summary>
    Private _Global_Artikli As String = "Artikli"
    Private _Global_Cijena As String = "Cijena"
    ''' <summary>
    ''' A full sentence among single-word captions. The space before the exclamation mark is part of
    ''' the stored text.
    ''' </summary>
    Private _KolicinaPoruka As String = "Količina robe u ponudi je veća od količine robe na skladištu !"
    Private _Global_Cisti As String = "Čisti"
    ''' <summary>
    ''' This value extends _Global_Cisti with a space and a second word. The two are stored
    ''' separately; neither is built from the other.
    ''' </summary>
    Private _Global_CistiSve As String = "Čisti sve"
    Private _Global_Banka As String = "Banka"


    Private _Global_Brisi As String = "Briši"
    ''' <summary>
    ''' Only the second word is in capitals, as stored. _Global_BrisiSve and _Global_Brisi are
    ''' independent fields.
    ''' </summary>
    Private _Global_BrisiSve As String = "Briši SVE"

    Private _Global_Broj As String = "Broj"
    Private _Global_btnBrisiOznacene As String = "Briši označene"

    Private _Global_btnIspis As String = "Ispis označenih"


    Private _Global_btnPregledIspisa As String = "Pregled ispisa"
    Private _Global_chkPeriodicniRacun As String = "Periodični račun"

    Private _Global_Datum As String = "Datum"
    ''' <summary>
    ''' Datum, Datum isporuke and Datum valute are three separate fields with no colon.
    ''' _DatumIsporuke above ends in " :" instead.
    ''' </summary>
    Private _Global_DatumIsporuke As String = "Datum isporuke"
    Private _Global_DatumValute As String = "Datum valute"

    ''' <summary>
    ''' _Global_Do and _Global_Od are lowercase single words with no spaces, so joining them to a
    ''' value needs a separator: "od" &amp; "5" gives "od5".
    ''' </summary>
    Private _Global_Do As String = "do"
    Private _Global_Dobavljac As String = "Dobavljač"
    Private _Global_Dodaj As String = "Dodaj"
    Private _Global_DodatniPodatak As String = "Dodatni podatak"
    ''' <summary>
    ''' Capitalised and two words long, while _Global_Do holds the lowercase single word.
    ''' </summary>
    Private _Global_DoDatuma As String = "Do datuma"
    Private _Global_Drzava As String = "Država"
    Private _Global_Duguje As String = "Duguje"

    Private _Global_EMail As String = "E-mail"
    Private _Global_ExcelDokument As String = "Excel dokument"

    Private _Global_Fax As String = "Fax"
    Private _Global_Filtriraj As String = "Filtriraj"
    ''' <summary>
    ''' Ends in a space, so appended text stays separated: "Filtriraj po " &amp; "Naziv" gives
    ''' "Filtriraj po Naziv". _Global_Filtriraj holds the first word alone.
    ''' </summary>
    Private _Global_FiltrirajPo As String = "Filtriraj po "
    Private _Global_Filtriranje As String = "Filtriranje"

    Private _Global_Grupa As String = "Grupa"
    Private _Global_Hitno As String = "Hitno"
    Private _Global_IBAN As String = "IBAN"

    Private _Global_Ispis As String = "Ispis"
    ''' <summary>
    ''' Unlike _Global_Ispis above, this is a full phrase rather than a single word.
    ''' </summary>
    Private _Global_IspisToolTip As String = "Šalji dokument na ispis"
    Private _Global_Iznos As String = "Iznos"
    ''' <summary>
    ''' Stored in capitals, with a space between the words. _Global_Iznos holds the first word alone
    ''' in mixed case.
    ''' </summary>
    Private _Global_IznosUkupno As String = "IZNOS UKUPNO"
    Private _Global_Izvoz As String = "Izvoz"
    ''' <summary>
    ''' Has no trailing space, so a format name appended to it needs its own leading space.
    ''' </summary>
    Private _Global_IzvozU As String = "Izvoz u"

    Private _Global_Jedinica As String = "Jedinica"
    Private _Global_JedinicaPretvorbe As String = "Jedinica pretvorbe"

    Private _Global_Kolicina As String = "Količina"
    Private _Global_Komentar As String = "Komentar"
    Private _Global_Kontakt As String = "Kontakt"
    Private _Global_KorisnickoIme As String = "Korisničko ime"
    Private _Global_Kupac As String = "Kupac"
    Private _Global_Kupovna As String = "Kupovna"
    ''' <summary>
    ''' Kupovna, Kupovna cijena, Kupovna ukupno and Kupovni iznos are four separate fields with
    ''' overlapping words. None is built from another.
    ''' </summary>
    Private _Global_KupovnaCijena As String = "Kupovna cijena"
    Private _Global_KupovnaUkupno As String = "Kupovna ukupno"
    Private _Global_KupovniIznos As String = "Kupovni iznos"

    ''' <summary>
    ''' Some lnk captions are stored in capitals. The case is part of the text and is shown as
    ''' stored.
    ''' </summary>
    Private _Global_lnkFiltriranje As String = "FILTRIRANJE POPISA"
    Private _Global_lnkFiltriranjeArtikli As String = "Filtriraj po artiklima"
    Private _Global_lnkIspis As String = "ISPIS DOKUMENATA"
    Private _Global_lnkManipulacija As String = "MANIPULACIJA"
    Private _Global_lnkNova As String = "Nova"
    Private _Global_lnkNovaUsluga As String = "Nova usluga"
    Private _Global_lnkNoviJezik As String = "Novi jezik"
    ''' <summary>
    ''' Ends in " :" with no trailing space, whereas _Global_Partner holds the bare word.
    ''' </summary>
    Private _Global_lnkPartneri As String = "Partner :"
    ''' <summary>
    ''' Period do and Period od each hold two words. The lowercase _Global_Do and _Global_Od repeat
    ''' the second word in separate fields.
    ''' </summary>
    Private _Global_lnkPeriodDo As String = "Period do"
    Private _Global_lnkPeriodOd As String = "Period od"
    Private _Global_lnkPopisArtikala As String = "Popis artikala"
    Private _Global_lnkStatistika As String = "Statistika"
    Private _Global_Lozinka As String = "Lozinka"

    ''' <summary>
    ''' The three Mail captions share the ending " na e-mail", but each is a complete string. That
    ''' shared ending cannot be changed in one place.
    ''' </summary>
    Private _Global_MailExcel As String = "Excel na e-mail"
    Private _Global_MailPDF As String = "PDF na e-mail"
    Private _Global_MailWord As String = "Word na e-mail"

    Private _Global_MaticniBroj As String = "Matični broj"
    ''' <summary>
    ''' Holds only the two letters. _MB above is the same letters followed by " : ".
    ''' </summary>
    Private _Global_MB As String = "MB"

    Private _Global_MjernaJedinica As String = "Mjerna jedinica"
    Private _Global_Mjesto As String = "Mjesto"
    Private _Global_mnOznaceniKupac As String = "Samo označeni partner"
    Private _Global_mnPodatciPartner As String = "Podatci o partneru"
    Private _Global_Mobitel As String = "Mobitel"

    Private _Global_NabavaIznos As String = "Nabava iznos"
    Private _Global_NabavnaCijena As String = "Nabavna cijena"
    ''' <summary>
    ''' No colon here. _frmArtikli_NabavnaVrijednost holds the same words with " :" appended.
    ''' </summary>
    Private _Global_NabavnaVrijednost As String = "NABAVNA VRIJEDNOST"
    Private _Global_NabavniIznos As String = "Nabavni iznos"
    Private _Global_NacinPlacanja As String = "Način plaćanja"
    Private _Global_Naziv As String = "Naziv"
    Private _Global_NazivTvrtkeObrta As String = "Naziv tvrtke/obrta"
    Private _Global_NazivValute As String = "Naziv valute"
    Private _Global_NijeBitno As String = "Nije bitno"
    Private _Global_NoviKupac As String = "Novi kupac"
    Private _Global_NoviPartner As String = "Novi partner"
    Private _Global_NoviPorez As String = "Novi porez"

    Private _Global_Od As String = "od"
    Private _Global_Odgoda As String = "Odgoda"
    ''' <summary>
    ''' A lowercase unit word with no spaces. After a count it needs a separator: "30" &amp; " "
    ''' &amp; "dana" gives "30 dana".
    ''' </summary>
    Private _Global_OdgodaDana As String = "dana"
    Private _Global_OdgodaPlacanja As String = "Odgoda plaćanja"
    Private _Global_OdobreniRabat As String = "Odobreni popust"
    Private _Global_Odustani As String = "Odustani"
    Private _Global_OIB As String = "OIB"
    Private _Global_OpcijePopisa As String = "Opcije popisa"
    Private _Global_Opis As String = "Opis"
    ''' <summary>
    ''' Ends in a colon without a trailing space, so an appended error text would start right after
    ''' the colon.
    ''' </summary>
    Private _Global_OpisGreske As String = "Opis greške :"
    Private _Global_Ovisni As String = "Ovisni"
    Private _Global_OvisniTroskovi As String = "Ovisni troškovi"
    Private _Global_OznaciSve As String = "Označi sve"

    ''' <summary>
    ''' The three Panel texts are separate fields. Zatvori sve and Otvori sve share their second
    ''' word but are not built from a common part.
    ''' </summary>
    Private _Global_PanelAutoZatvaranje As String = "Auto zatvaranje"
    Private _Global_PanelZatvoriSve As String = "Zatvori sve"
    Private _Global_PanelOtvoriSve As String = "Otvori sve"
    Private _Global_Partner As String = "Partner"
    Private _Global_PartnerBroj As String = "Partnerov broj"
    Private _Global_PDFDokument As String = "PDF dokument"
    Private _Global_Period As String = "Period"
    Private _Global_Placeno As String = "Plaćeno"
    Private _Global_PopisNormativa As String = "Popis normativa"
    Private _Global_Popuni As String = "Popuni"
    Private _Global_Porez As String = "Porez"
    Private _Global_PorezIznos As String = "Porez iznos"
    Private _Global_PoreznaStopa As String = "Porezna stopa"
    Private _Global_PoreznaTarifa As String = "Porezna tarifa"
    ''' <summary>
    ''' PRODAJA in parentheses is stored in capitals. _Global_PoreznaTarifa holds the same first two
    ''' words without it.
    ''' </summary>
    Private _Global_PoreznaTarifaProdaja As String = "Porezna tarifa (PRODAJA)"
    Private _Global_Posta As String = "Pošta"
    Private _Global_Potrazuje As String = "Potražuje"
    Private _Global_PoveznicaOtpremnica As String = "Otpremnica"
    Private _Global_PoveznicaRacun As String = "Račun"
    Private _Global_Prodaja As String = "Prodaja"
    Private _Global_ProdajnaCijena As String = "Prodajna cijena"
    Private _Global_ProdajnaVrijednostMalo As String = "Prodajna vrijednost"
    Private _Global_ProdajniIznos As String = "Prodajni iznos"
    Private _Global_PromijeniPoreze As String = "Promijeni poreze"
    Private _Global_PromjenaPorezneStope As String = "Promjena porezne stope"
    ''' <summary>
    ''' _Global_Popust and _Global_Rabat hold single words. _PopustIznos and _RabatIznos above hold
    ''' the same words in separate fields.
    ''' </summary>
    Private _Global_Popust As String = "Popust"
    Private _Global_Rabat As String = "Rabat"
    Private _Global_Razlika As String = "Razlika"
    Private _Global_Rijeseno As String = "Riješeno"

    Private _Global_SaljiNaMail As String = "Šalji na mail"

    Private _Global_Sifra As String = "Šifra"
    Private _Global_Sifrarnik As String = "Šifrarnik"
    Private _Global_Sjediste As String = "Sjedište"
    Private _Global_Skladiste As String = "Skladište"
    Private _Global_SpremiVeliko As String = "SPREMI"
    Private _Global_Stanje As String = "Stanje"
    Private _Global_Status As String = "Status"
    ''' <summary>
    ''' Ends in " :" without a trailing space. The two Sustav values that follow hold bare words
    ''' with no colon.
    ''' </summary>
    Private _Global_Sustav As String = "Sustav :"
    Private _Global_SustavMaloprodaja As String = "Maloprodaja"
    Private _Global_SustavVeleprodaja As String = "Veleprodaja"
    ''' <summary>
    ''' Stored in capitals. _frmZirac_Sve holds the same word in mixed case.
    ''' </summary>
    Private _Global_SVE As String = "SVE"
    ''' <summary>
    ''' _Global_Uredi sits between SVE and Sveukupno, outside the alphabetical run. Each field is
    ''' addressed by name, so its position in the list has no effect.
    ''' </summary>
    Private _Global_Uredi As String = "Uredi"
    Private _Global_Sveukupno As String = "Sveukupno"
    Private _Global_SviZapisi As String = "Svi zapisi"
    Private _Global_SWIFT As String = "SWIFT"

    Private _Global_tBtnPredlozak As String = "Predložak za ispis"
    Private _Global_tBtnStorno As String = "Storno označenih"
    Private _Global_tBtnUredi As String = "Uredi označeni"
    Private _Global_Tecaj As String = "Tečaj"
    Private _Global_Telefon As String = "Telefon"
    Private _Global_tLabRefresh As String = "Popuni dokumente"
    ''' <summary>
    ''' Same text as _frmUFakture_tMnNoviLike, but the two are kept in separate fields.
    ''' </summary>
    Private _Global_tMnLike As String = "Novi na temelju označenog"

    Private _Global_TrazeniPojam As String = "Traženi pojam"
    Private _Global_Trazi As String = "Traži"
    Private _Global_Trazilica As String = "Tražilica"
    ''' <summary>
    ''' Same words as _frmArtikli_TrenutniPorez without its " :". _Global_NoviPorez and
    ''' _frmArtikli_NoviPorez differ in the same way.
    ''' </summary>
    Private _Global_TrenutniPorez As String = "Trenutni porez"


    Private _Global_Ukupno As String = "Ukupno"
    Private _Global_UlazniRacun As String = "Ulazni račun"
    Private _Global_Upute As String = "Upute"
    Private _Global_URedu As String = "U redu"
    Private _Global_Uvoz As String = "Uvoz"

    Private _Global_ValutaPlacanja As String = "Valuta plaćanja"
    Private _Global_Verzija As String = "Verzija"
    Private _Global_VrloHitno As String = "Vrlo hitno"

    Private _Global_WebAdresa As String = "Web adresa"
    Private _Global_WordDokument As String = "Word dokument"

    Private _Global_Zatvori As String = "Zatvori"
    ''' <summary>
    ''' Stored in capitals. _frmRacuniPlacanje_ZATVORI holds only the first word, also in capitals.
    ''' </summary>
    Private _Global_ZatvoriProzor As String = "ZATVORI PROZOR"
    ''' <summary>
    ''' Begins with Ž. _ZiroRacun holds the abbreviated lowercase form "ž.r. ".
    ''' </summary>
    Private _Global_ZiroRacun As String = "Žiro račun"

    'ALTER koji je napravljen vezano za Grupe artikala u Excelu Artikli_ti su polja 
    Private _Global_GrupeArtikala As String = "Grupe artikala"


    'Varijable za potrebe forme GlobalneVarijable_Ispis
    Private _GlobalIspis_InozemniPitajJezik As String = "Pitaj za jezik i valutu ispisa dokumenta"
    ''' <summary>
    ''' Several print-settings texts repeat captions from other groups, such as Mjera, Rbr and
    ''' Predložak za ispis. They are still separate fields and change independently.
    ''' </summary>
    Private _GlobalIspis_InozemniIznosSlovima As String = "Ispisuj ukupni iznos slovima"
    ''' <summary>
    ''' Like _GlobalIspis_InozemniIznosSlovima, this is a complete phrase with no colon or trailing
    ''' space.
    ''' </summary>
    Private _GlobalIspis_InozemniTecaj As String = "Ispisuj naziv valute i iznos tečaja"
    Private _GlobalIspis_InozemnePonude As String = "Inozemne ponude"
    Private _GlobalIspis_InozemniRacuni As String = "Inozemni računi"
    Private _GlobalIspis_DokumentMargine As String = "Koristi margine za širinu ispisa dokumenta"
    Private _GlobalIspis_Dokument As String = "Ispis dokumenta"
    Private _GlobalIspis_Boja As String = "Boja"
    ''' <summary>
    ''' Holds "Cij.-Rab.", the same text as _CijenaMinusRabat.
    ''' </summary>
    Private _GlobalIspis_CijMinusPopust As String = "Cij.-Rab."
    Private _GlobalIspis_DatumDokumenta As String = "Datum narudžbenice"
    Private _GlobalIspis_DatumIsporukeRobeIUsluga As String = "Datum isporuke robe i usluga"
    ''' <summary>
    ''' Ends in a space, so an appended column name stays separated: with "Cijena" it reads
    ''' "Decimale u koloni Cijena".
    ''' </summary>
    Private _GlobalIspis_DecimaleUKoloni As String = "Decimale u koloni "
    Private _GlobalIspis_Desno As String = "Desno"
    Private _GlobalIspis_DesnoIspodPopisaArtikala As String = "Desno ispod popisa artikala"
    Private _GlobalIspis_DesnoIznadPopisaArtikala As String = "Desno iznad popisa artikala"
    Private _GlobalIspis_DesnoOdNaslova As String = "Desno od naslova"
    ''' <summary>
    ''' Ends in " :". _frmProdajaRate_DodatniTekst holds the same words with no colon.
    ''' </summary>
    Private _GlobalIspis_DodatniTekst As String = "Dodatni tekst :"
    ''' <summary>
    ''' No As clause is given, and Visual Basic infers types only for local variables, so this field
    ''' is typed Object. It still holds a String, but reading it yields an Object that has to be
    ''' converted back to text.
    ''' </summary>
    Private _GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla = "Dodatni tekst - ispis dodatnog podatka ispod artikla"
    Private _GlobalIspis_Dodatno As String = "Dodatno"
    Private _GlobalIspis_Dolje As String = "Dolje"
    Private _GlobalIspis_Gore As String = "Gore"
    Private _GlobalIspis_IspisPodatakaOTvrtki As String = "Ispis podataka o tvrtki"
    ''' <summary>
    ''' Ends in " :". _GlobalIspis_R1 below holds "R1" alone.
    ''' </summary>
    Private _GlobalIspis_IspisR1 As String = "Ispis R1 :"
    Private _GlobalIspis_IspodDatuma As String = "Ispod datuma"
    Private _GlobalIspis_IspodDatumaDokumenta As String = "Ispod datuma dokumenta"
    Private _GlobalIspis_KarticeArtikala As String = "Kartice artikala"
    Private _GlobalIspis_KarticePartnera As String = "Kartice partnera"
    ''' <summary>
    ''' Each Knjiga caption starts with the same word but is stored whole. None is built from a
    ''' shared prefix.
    ''' </summary>
    Private _GlobalIspis_KnjigaDugovanja As String = "Knjiga dugovanja"
    Private _GlobalIspis_KnjigaIzlaznihRacuna As String = "Knjiga izlaznih računa"
    Private _GlobalIspis_KnjigaPrimitakaIIzdataka As String = "Knjiga primitaka i izdataka"
    Private _GlobalIspis_KnjigaProdajeUsluga As String = "Knjiga prodaje usluga"
    Private _GlobalIspis_KnjigaUlaznihRacuna As String = "Knjiga ulaznih računa"
    Private _GlobalIspis_KPISamoPlaceni As String = "Obuhvati samo plaćene račune"
    Private _GlobalIspis_Lijevo As String = "Lijevo"
    Private _GlobalIspis_LijevoIspodPopisaArtikala As String = "Lijevo ispod popisa artikala"
    Private _GlobalIspis_LijevoIznadPopisaArtikala As String = "Lijevo iznad popisa artikala"
    Private _GlobalIspis_LinijaIspodZaglavlja As String = "Linija ispod zaglavlja"
    Private _GlobalIspis_LinijaIzmeduOpisaIOstalihPodataka As String = "Linija između opisa i ostalih podataka"
    Private _GlobalIspis_LOGOTvrtke As String = "LOGO tvrtke"
    Private _GlobalIspis_MargineDokumenta As String = "Margine dokumenta"
    Private _GlobalIspis_Mjera As String = "Mjera"
    Private _GlobalIspis_MSB As String = "MBS"
    Private _GlobalIspis_NaMail As String = "Na mail"
    Private _GlobalIspis_NaslovDokumenta As String = "Naslov dokumenta"
    Private _GlobalIspis_NazivBanke As String = "Naziv banke"
    Private _GlobalIspis_NazivPartnera As String = "Naziv partnera"
    Private _GlobalIspis_NazivTvrtke As String = "Naziv tvrtke"
    Private _GlobalIspis_Nista As String = "Ništa"
    Private _GlobalIspis_OdabirPartneraZaIspis As String = "Odabir partnera za ispis"
    Private _GlobalIspis_OdabirSlikeLOGOTvrtke As String = "Odabir slike LOGO-a tvrtke"
    Private _GlobalIspis_OdabirSlikePecataPotpisa As String = "Odabir slike pečata/potpisa"
    Private _GlobalIspis_OdgovornaOsoba As String = "Odgovorna osoba"
    ''' <summary>
    ''' The part in parentheses repeats _GlobalIspis_KnjigaDugovanja in lowercase, as part of a
    ''' single stored string.
    ''' </summary>
    Private _GlobalIspis_Opomene As String = "Opomene (knjiga dugovanja)"

    Private _GlobalIspis_Pisac As String = "Pisač"
    Private _GlobalIspis_Podatci As String = "Podatci"
    Private _GlobalIspis_Podglavlje As String = "Podglavlje"
    Private _GlobalIspis_Pogled As String = "Pogled"
    Private _GlobalIspis_PopisArtikala As String = "Popis artikala"
    Private _GlobalIspis_PostavkePisaca As String = "Postavke pisača"
    Private _GlobalIspis_PotpisDirektora As String = "Potpis direktora"
    Private _GlobalIspis_Pozicija As String = "Pozicija"
    Private _GlobalIspis_PozicijaNaziva As String = "Pozicija naziva :"
    ''' <summary>
    ''' All six Pozicija captions use " - " with a space on each side of the hyphen. Each of the
    ''' slike and teksta sets ends in centar, desno or lijevo.
    ''' </summary>
    Private _GlobalIspis_PozicijaSlikeCentar As String = "Pozicija slike - centar"
    Private _GlobalIspis_PozicijaSlikeDesno As String = "Pozicija slike - desno"
    Private _GlobalIspis_PozicijaSlikeLijevo As String = "Pozicija slike - lijevo"
    Private _GlobalIspis_PozicijaTekstaCentar As String = "Pozicija teksta - centar"
    Private _GlobalIspis_PozicijaTekstaDesno As String = "Pozicija teksta - desno"
    Private _GlobalIspis_PozicijaTekstaLijevo As String = "Pozicija teksta - lijevo"
    ''' <summary>
    ''' Same text as _Global_tBtnPredlozak and the _TabText fields of _frmGeneriranjeNarudzbenice,
    ''' _frmGeneriranjeOtpremnice and _frmPredlozakPonude. Each of these is a separate field.
    ''' </summary>
    Private _GlobalIspis_PredlozakRacuna As String = "Predložak za ispis"
    Private _GlobalIspis_PregledDnevnihUtrzaka As String = "Pregled dnevnih utržaka"
    Private _GlobalIspis_PrilagodiVelicinuSlike As String = "Prilagodi veličinu slike"
    Private _GlobalIspis_R1 As String = "R1"
    Private _GlobalIspis_R2 As String = "R2"
    Private _GlobalIspis_Razmak As String = "Razmak"
    ''' <summary>
    ''' Two spaces sit between primatelja and (CM). They are part of the value, as is the closing "
    ''' :".
    ''' </summary>
    Private _GlobalIspis_RazmakOdZaglavljaDoNazivaPrimateljaCM As String = "Razmak od zaglavlja do naziva primatelja  (CM) :"
    Private _GlobalIspis_RazmakOkoNaslovaCM As String = "Razmak oko naslova (CM) :"
    Private _GlobalIspis_RazmakOkoRedaka As String = "Razmak oko redaka :"
    Private _GlobalIspis_RazmakTabliceIITekstaNakonPodataka As String = "Razmak između tablice i teksta nakon podataka :"
    Private _GlobalIspis_Rbr As String = "Rbr"
    Private _GlobalIspis_RobuPreuzeoPredao As String = "Robu preuzeo - predao"
    Private _GlobalIspis_Rubovi As String = "Rubovi"
    Private _GlobalIspis_Sirina As String = "Širina"
    Private _GlobalIspis_SjedisteIspredDatumaDokumenta As String = "Sjedište ispred datuma dokumenta"
    Private _GlobalIspis_SlikaPecataPotpisa As String = "Slika pečata/potpisa"
    Private _GlobalIspis_SpremiKao As String = "Spremi kao"
    ''' <summary>
    ''' This name has a capital S in ISpis. Visual Basic identifiers are case-insensitive, so it
    ''' would collide with any member named _GlobalIspis_SpremiPredlozak.
    ''' </summary>
    Private _GlobalISpis_SpremiPredlozak As String = "Spremi predložak"
    Private _GlobalIspis_SpremiUDatoteku As String = "Spremi u datoteku"
    Private _GlobalIspis_Stranica As String = "Stranica"
    Private _GlobalIspis_SviPartneri As String = "Svi partneri"
    Private _GlobalIspis_TablicaKolone As String = "Tablica - kolone"
    Private _GlobalIspis_TablicaRubovi As String = "Tablica - rubovi"
    ''' <summary>
    ''' ISPRED is in capitals inside an otherwise mixed-case phrase. The case is stored as shown.
    ''' </summary>
    Private _GlobalIspis_TekstIspredDatumaDokumenta As String = "Tekst ISPRED datuma dokumenta"
    Private _GlobalIspis_TekstNakonPopisaArtikala As String = "Tekst nakon popisa artikala"
    Private _GlobalIspis_TekstoviKolonaIOstalo As String = "Tekstovi kolona i ostalo"
    ''' <summary>
    ''' Both Dugovanja texts end in " :" without a trailing space.
    ''' </summary>
    Private _GlobalIspis_TekstPoslijePopisaDugovanja As String = "Tekst poslije popisa dugovanja :"
    Private _GlobalIspis_TekstPrijePopisaArtikala As String = "Tekst prije popisa artikala"
    Private _GlobalIspis_TekstPrijePopisaDugovanja As String = "Tekst prije popisa dugovanja :"
    Private _GlobalIspis_TemeljniKapital As String = "Temeljni kapital"
    Private _GlobalIspis_UcitajIzDatoteke As String = "Učitaj iz datoteke"
    Private _GlobalIspis_LinijaIznadFootera As String = "Linija iznad podglavlja"
    Private _GlobalIspis_UcitajIzPredloskaOtpremnice As String = "Učitaj iz predloška otpremnice"
    Private _GlobalIspis_UcitajIzPredloskaPonude As String = "Učitaj iz predloška ponude"
    Private _GlobalIspis_UcitajIzPredloskaRacuna As String = "Učitaj iz predloška računa"
    Private _GlobalIspis_UcitajPredlozak As String = "Učitaj predložak"
    ''' <summary>
    ''' Holds an English word in parentheses, as _GlobalIspis_Zaglavlje does. Each is a single
    ''' stored string.
    ''' </summary>
    Private _GlobalIspis_UkupniIznosiMasnoBold As String = "Ukupni iznosi masno (Bold)"
    Private _GlobalIspis_Visina As String = "Visina"
    Private _GlobalIspis_Vrh As String = "Vrh"
    Private _GlobalIspis_Zaglavlje As String = "Zaglavlje (Header)"
    Private _GlobalIspis_ZaglavljeDokumenta As String = "Zaglavlje dokumenta"

    'Varijable za Odabir
    Private _GlobalOdabir_IzlazniRacun As String = "Izlaznog računa"
    ''' <summary>
    ''' The maloprodaja variants repeat the base text and add " (maloprodaja)" with a leading space.
    ''' Each is stored whole.
    ''' </summary>
    Private _GlobalOdabir_IzlazniRacunMaloprodaja As String = "Izlaznog računa (maloprodaja)"
    Private _GlobalOdabir_Otpremnice As String = "Otpremnice"
    Private _GlobalOdabir_OtpremniceMaloprodaja As String = "Otpremnice (maloprodaja)"


    'Varijable za potrebe GlobalneVarijable_Unos
    Private _GlobalUnos_BrojDodatnoOpcija As String = "Broj dodatno (opcija):"
    Private _GlobalUnos_DodajNaPopis As String = "Dodaj na popis"
    Private _GlobalUnos_NoviArtikal As String = "Novi artikal"

    'Ostale varijable
    Private _GridArtikliDataError As String = "Došlo je do greške kod spremanja retka u bazu !"
    Private _GridArtikliKolicinaNula As String = "Količina ne može biti jednaka ili manja od nule !!!"
    Private _GridArtikliKolicinaNula1 As String = "Unesite količinu"
    ''' <summary>
    ''' In a Visual Basic string literal, a doubled quote stands for one quote mark. The displayed
    ''' text therefore shows ESC inside single quote marks.
    ''' </summary>
    Private _GridArtikliObavezanPodatak As String = "Unesite podatak ili pritisnite tipku ""ESC"" !!!"
    ''' <summary>
    ''' Each Grid tooltip is a full phrase with no trailing punctuation.
    ''' </summary>
    Private _GridToolTip_AutoSirina As String = "Automatsko podešavanje širine ćelija"
    Private _GridTooltip_AutoVisina As String = "Automatsko podešavanje visine ćelija"
    Private _GridTooltip_Lock As String = "Zaključavanje direktnog upisa u tablicu"


    'Varijable za FORME
    Private _frmPocetna_PrilagodiSucelje As String = "Prilagođavam sučelje"
    ''' <summary>
    ''' Both texts end in a space. Joining Ucitavam and then Podatke gives "Učitavam podatke ", with
    ''' the words kept apart.
    ''' </summary>
    Private _frmPocetna_Podatke As String = "podatke "
    Private _frmPocetna_Ucitavam As String = "Učitavam "
    ''' <summary>
    ''' Neither Provjera text ends in a space or punctuation, unlike the two texts above, so
    ''' anything joined after them needs its own separator.
    ''' </summary>
    Private _frmPocetna_ProvjeraLicence As String = "Provjeravam licencu"
    Private _frmPocetna_ProvijeraBaza As String = "Provjeravam strukturu baze"


    Private _frmArtikli_Aktivan As String = "Aktivan"
    Private _frmArtikli_clmProdajniIznos As String = "Prodajni iznos"
    ''' <summary>
    ''' "Nab. cijena (prosjek)" has a space after the period, unlike the "Nab.cijena" in
    ''' _NabavnaCijena. The abbreviation and the word in parentheses form one stored string.
    ''' </summary>
    Private _frmArtikli_clmProsjekNabCijena As String = "Nab. cijena (prosjek)"
    Private _frmArtikli_Naziv As String = "Popis artikala"

    ''' <summary>
    ''' Both PROSJEČNA labels are in capitals and end in " :" with no trailing space.
    ''' </summary>
    Private _frmArtikli_ProsjecnaNabavna As String = "PROSJEČNA NABAVNA VRIJEDNOST :"
    Private _frmArtikli_ProsjecnaProdajna As String = "PROSJEČNA PRODAJNA VRIJEDNOST :"
    ''' <summary>
    ''' The Je labels from here to _frmArtikli_KolicinaJe each end in " :", as in "Cijena je :".
    ''' </summary>
    Private _frmArtikli_NabavnaCijenaJe As String = "Nabavna cijena je :"
    Private _frmArtikli_CijenaJe As String = "Cijena je :"
    Private _frmArtikli_KolicinaJe As String = "Količina je :"
    Private _frmArtikli_TrenutniPorez As String = "Trenutni porez :"
    Private _frmArtikli_NoviPorez As String = "Novi porez :"
    ''' <summary>
    ''' Same texts as _Global_PromijeniPoreze and _Global_PromjenaPorezneStope, held in separate
    ''' fields.
    ''' </summary>
    Private _frmArtikli_PromijeniPoreze As String = "Promijeni poreze"
    Private _frmArtikli_PromjenaPorezneStope As String = "Promjena porezne stope"
    ''' <summary>
    ''' The doubled quotes produce one quote mark on each side of the column name.
    ''' </summary>
    Private _frmArtikli_PrikazNabavaIznos As String = "Prikaz kolone ""Nabava iznos"""
    Private _frmArtikli_PrikazProdajaIznos As String = "Prikaz kolone ""Prodaja iznos"""
    Private _frmArtikli_UkupnaVrijedSkladista As String = "Ukupna vrijednost skladišta"
    Private _frmArtikli_ProsjecnaNabCijena As String = "Prosječna nabavna cijena"
    Private _frmArtikli_DodatneOpcijePopisa As String = "Dodatne opcije popisa"
    Private _frmArtikli_GrupaJe As String = "Grupa je :"
    ''' <summary>
    ''' Same words as _Global_NabavnaVrijednost, with " :" added.
    ''' </summary>
    Private _frmArtikli_NabavnaVrijednost As String = "NABAVNA VRIJEDNOST :"
    Private _frmArtikli_ProdajnaVrijednost As String = "PRODAJNA VRIJEDNOST :"
    Private _frmArtikli_tBtnAkcije As String = "Akcije"
    Private _frmArtikli_tBtnKarticePDF As String = "Kartice artikala u PDF"
    Private _frmArtikli_tBtnKarticeWord As String = "Kartice artikala u Word"
    Private _frmArtikli_tBtnManipulacija As String = "Manipulacija"
    Private _frmArtikli_tbtnPopisPDF As String = "Popis artikala u PDF"
    Private _frmArtikli_tBtnPopisWord As String = "Popis artikala u Word"
    ''' <summary>
    ''' Both tLab labels are in capitals and end in " :". _Global_Skladiste holds the bare word in
    ''' mixed case.
    ''' </summary>
    Private _frmArtikli_tLabArtikli As String = "ARTIKLI :"
    Private _frmArtikli_tLabSkladiste As String = "SKLADIŠTE :"
    Private _frmArtikli_tMnBrisiOznacene As String = "Briši označene artikle"
    Private _frmArtikli_tMnKarticeExcell As String = "Kartice artikala u Excel"
    Private _frmArtikli_tMnPopisExcel As String = "Popis artikala u Excel"
    Private _frmArtikli_tMnPrebaciNaSkladiste As String = "Prebaci označene na skladište"

    Private _frmDostavnice_lnkUMaloprodaju As String = "U maloprodaju"
    Private _frmDostavnice_lnkUVeleprodaju As String = "U veleprodaju"

    Private _frmDostavniceDobavljaca_btnNova As String = "Nova dostavnica"
    Private _frmDostavniceDobavljaca_TabText As String = "Dostavnice dobavljača"
    Private _frmDostavniceDobavljaca_tBtnPrenesiU As String = "Prenos označenih"
    Private _frmDostavniceDobavljaca_tBtnSpremi As String = "Izvoz dostavnice"
    ''' <summary>
    ''' Each of the four transfer texts starts with "U " and is stored whole.
    ''' </summary>
    Private _frmDostavniceDobavljaca_tMNPrenosIzlazniRacun As String = "U izlazni račun"
    Private _frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu As String = "U otpremnicu kupcu"
    Private _frmDostavniceDobavljaca_tMnPrenosPonuda As String = "U ponudu kupcu"
    Private _frmDostavniceDobavljaca_tMNPrenosUlazniRacun As String = "U ulazni račun"

    ''' <summary>
    ''' Same text as _frmUFakture_tBtnSpremi.
    ''' </summary>
    Private _frmFakture_btnSpremi As String = "Izvoz računa"
    Private _frmFakture_TabText As String = "Računi"
    ''' <summary>
    ''' Same text as _frmUFakture_tBtnNovi. _frmFakture_tMnInozemni and _frmUFakture_tMnNoviIno also
    ''' share a value.
    ''' </summary>
    Private _frmFakture_tBtnNovi As String = "Novi račun"
    Private _frmFakture_tMnInozemni As String = "Novi inozemni račun"
    Private _frmFakture_tMnInozemniLike As String = "Novi inozemni na temelju označenog"
    Private _frmFakture_tMnPovratnicaOznaceni As String = "Povratnica na temelju označenog"


    ''' <summary>
    ''' The Maloprodajni račun and Veleprodajni račun labels end in " :". Maloprodajni računi holds
    ''' the plural with no colon.
    ''' </summary>
    Private _frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna As String = "Koristi maloprodajna pravila ispisa računa"
    Private _frmGeneriranjeFakture_MaloprodajniRacun As String = "Maloprodajni račun :"
    Private _frmGeneriranjeFakture_MaloprodajniRacuni As String = "Maloprodajni računi"
    ''' <summary>
    ''' This is a full help paragraph, not a caption. Its doubled quotes produce single quote marks
    ''' around Rekapitulaciju poreza.
    ''' </summary>
    Private _frmGeneriranjeFakture_Label30 As String = "Ukoliko je opcija uključena program će ispisivati cijene sa uračunatim porezom, a ispod popisa artikala će ispisati ""Rekapitulaciju poreza"". Iznosi na računu će se ispisivati na način koji je uobičajen u trgovinama na malo."
    Private _frmGeneriranjeFakture_VeleprodajniRacun As String = "Veleprodajni račun :"

    ''' <summary>
    ''' A full sentence ending in a period, stored as one value.
    ''' </summary>
    Private _frmGeneriranjeNarudzbenice_SluziKaoPredlozak As String = "Služi kao predložak kod unosa narudžbenice i može se mijenjati na svakoj narudžbenici."
    Private _frmGeneriranjeNarudzbenice_TabText As String = "Predložak za ispis"
    ''' <summary>
    ''' The doubled quotes again produce single quote marks around the column name.
    ''' </summary>
    Private _frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena As String = "Tekst kolone ""Nabavna cijena"""
    Private _frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla As String = "Tekst kolone ""Naziv artikla"""

    ''' <summary>
    ''' This sentence and _frmGeneriranjeOtpremnice_SamoKolicina both end in a period that belongs
    ''' to the value.
    ''' </summary>
    Private _frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju As String = "Cijene i ukupan iznos se na ispisuju."
    Private _frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica As String = "Maloprodajna otpremnica :"
    Private _frmGeneriranjeOtpremnice_SamoKolicina As String = "Samo količine."
    Private _frmGeneriranjeOtpremnice_TabText As String = "Predložak za ispis"
    Private _frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica As String = "Veleprodajna otpremnica :"

    Private _frmGeneriranjePonude_DatumPonude As String = "Datum ponude"

    Private _frmGlavna_mainMnOsnovno As String = "Osnovno"
    Private _frmGlavna_mnAlati As String = "Alati"
    Private _frmGlavna_mnArtikli As String = "Artikli"
    ''' <summary>
    ''' The English word in parentheses is part of the stored value, as it is in
    ''' _frmGlavna_mnRestore.
    ''' </summary>
    Private _frmGlavna_mnBackup As String = "Spremanje podataka (Backup)"
    Private _frmGlavna_mnDetaljniPregledPartnera As String = "Detaljni pregled partnera"
    Private _frmGlavna_mnDostavniceDobavljaca As String = "Dostavnice dobavljača"
    Private _frmGlavna_mnFakture As String = "Izlazni računi"
    Private _frmGlavna_mnInfarktNaWebu As String = "www.invoicing-app.example"
    Private _frmGlavna_InFarkturiranje As String = "www.invoicing-app.example"
    Private _frmGlavna_mnIzlaz As String = "Izlaz"
    Private _frmGlavna_mnIzvjestaji As String = "Izvještaji"
    Private _frmGlavna_mnJezici As String = "Jezici"
    Private _frmGlavna_mnLicenciranje As String = "Licenciranje"
    Private _frmGlavna_mnMainNabava As String = "Nabava"
    Private _frmGlavna_mnNadogradnjaPrograma As String = "Nadogradnja programa"
    Private _frmGlavna_mnNarudzbeniceRobe As String = "Narudžbenice robe"
    Private _frmGlavna_mnNormativi As String = "Normativi"
    Private _frmGlavna_mnOpcije As String = "Opcije programa"
    Private _frmGlavna_mnOProgramu As String = "O programu"
    Private _frmGlavna_mnOtpremniceKupcima As String = "Otpremnice kupcima"
    Private _frmGlavna_mnPartneri As String = "Partneri"
    Private _frmGlavna_mnPartneriTablicno As String = "Tablični pregled partnera"
    Private _frmGlavna_mnPeriodicno As String = "Periodična prodaja"
    Private _frmGlavna_mnPlaner As String = "Planer"
    Private _frmGlavna_mnPodesavanjeIzgledaPonude As String = "Podešavanje izgleda ponude"
    Private _frmGlavna_mnPodesavanjeIzgledaRacuna As String = "Podešavanje izgleda računa"
    Private _frmGlavna_mnPodsjetnik As String = "Podsjetnik"
    Private _frmGlavna_mnPonudeKupcima As String = "Ponude kupcima"
    Private _frmGlavna_mnPovratniceDobavljacima As String = "Povratnice dobavljačima"
    Private _frmGlavna_mnPovratniceKupaca As String = "Povratnice i odobrenja"
    Private _frmGlavna_mnProdaja As String = "Prodaja"
    Private _frmGlavna_mnProvjeraPeriodicnih As String = "Provjera periodičnih"
    Private _frmGlavna_mnProzori As String = "Prozori"
    Private _frmGlavna_mnRestore As String = "Učitavanje podataka (Restore)"
    Private _frmGlavna_mnSpremanjeOpcijaPrograma As String = "Spremanje opcija programa"
    Private _frmGlavna_mnStatistika As String = "Statistika"
    Private _frmGlavna_mnTecajnaLista As String = "Tečajna lista"
    Private _frmGlavna_mnTema As String = "Tema sučelja"
    Private _frmGlavna_mnTutorijaliWeb As String = "Tutorijali (Web)"
    ''' <summary>
    ''' Ends in " :" with no trailing space, unlike most menu texts in this group.
    ''' </summary>
    Private _frmGlavna_mnTvrtka As String = "Tvrtka :"
    Private _frmGlavna_mnUcitavanjeOpcijaPrograma As String = "Učitavanje opcija programa"
    Private _frmGlavna_mnUlazniRacuni As String = "Ulazni računi"
    Private _frmGlavna_mnUnosNoveUsluge As String = "Unos nove usluge"
    Private _frmGlavna_mnUnosNovogArtikla As String = "Unos novog artikla"
    Private _frmGlavna_mnUnosNovogPartnera As String = "Unos novog partnera"
    Private _frmGlavna_mnUnosPonude As String = "Unos ponude"
    Private _frmGlavna_mnUnosRacunaFakture As String = "Unos računa (fakture)"
    Private _frmGlavna_mnUputeZaRadWeb As String = "Upute za rad (Web)"
    Private _frmGlavna_mnUsluge As String = "Usluge"
    ''' <summary>
    ''' Each toolbar caption is split over two lines with Environment.NewLine, which is CR LF on
    ''' Windows. Environment.NewLine is a property rather than a constant, so these values are built
    ''' again every time an object is created.
    ''' </summary>
    Private _frmGlavna_tBtnArtikli As String = "Popis" & Environment.NewLine & "artikala"
    Private _frmGlavna_tBtnDostavniceDobavljaca As String = "Dostavnice" & Environment.NewLine & "dobavljača"
    Private _frmGlavna_tBtnFakture As String = "Izlazni" & Environment.NewLine & "računi"
    Private _frmGlavna_tBtnGraf As String = "Pregled" & Environment.NewLine & "statistike"
    Private _frmGlavna_tBtnIzvjestaji As String = "Pregled" & Environment.NewLine & "izvještaja"
    Private _frmGlavna_tBtnNarudzbenice As String = "Narudžbenice" & Environment.NewLine & "robe"
    ''' <summary>
    ''' The line break here falls after the second word, so the first line holds "Grupe i".
    ''' </summary>
    Private _frmGlavna_tBtnNormativi As String = "Grupe i" & Environment.NewLine & "normativi"
    Private _frmGlavna_tBtnOtpremnice As String = "Otpremnice" & Environment.NewLine & "kupcu"
    Private _frmGlavna_tBtnPartneri As String = "Popis" & Environment.NewLine & "partnera"
    Private _frmGlavna_tBtnPeriodicno As String = "Periodično" & Environment.NewLine & "inFarkturiranje"
    Private _frmGlavna_tBtnPonude As String = "Ponude" & Environment.NewLine & "kupcu"
    Private _frmGlavna_tBtnPovratniceDobavljacu As String = "Povratnice" & Environment.NewLine & "dobavljaču"
    Private _frmGlavna_tBtnPovratniceKupca As String = "Povratnice" & Environment.NewLine & "kupca"
    Private _frmGlavna_tBtnUlazniRacuni As String = "Ulazni" & Environment.NewLine & "računi"
    Private _frmGlavna_tBtnUsluge As String = "Popis" & Environment.NewLine & "usluga"
    Private _frmGlavna_tBtnZiroRacuni As String = "Žiro" & Environment.NewLine & "računi"
    ''' <summary>
    ''' Has no Environment.NewLine inside it, so it stays a plain one-line text.
    ''' </summary>
    Private _frmGlavna_MnOstaliPodatci As String = "Ostali podatci"
    ''' <summary>
    ''' The three tLay texts are single words in capitals.
    ''' </summary>
    Private _frmGlavna_tLayNABAVA As String = "NABAVA"
    Private _frmGlavna_tLayOSNOVNO As String = "OSNOVNO"
    Private _frmGlavna_tLayPRODAJA As String = "PRODAJA"
    ''' <summary>
    ''' Both Zabilješke texts use " - " with a space on each side and put the status words in
    ''' capitals.
    ''' </summary>
    Private _frmGlavna_ZabiljeskeStatusHitno As String = "Zabilješke - status HITNO"
    Private _frmGlavna_ZabiljeskeStatusVrloHitno As String = "Zabilješke - status VRLO HITNO"

    Private _frmGraf_chkSortiranje As String = "Sortiranje podataka"
    Private _frmGraf_Label2 As String = "ODABIR UVIJETA"
    Private _frmGraf_Label3 As String = "FILTRIRANJE PODATAKA"
    ''' <summary>
    ''' rbAz and rbZa hold the two sort directions as complete phrases. Neither is built from the
    ''' other.
    ''' </summary>
    Private _frmGraf_rbAz As String = "od manjeg prema većem"
    ''' <summary>
    ''' Prikazuj po and redova have no padding, so a number placed between them needs separators:
    ''' "Prikazuj po" &amp; " 50 " &amp; "redova" gives "Prikazuj po 50 redova".
    ''' </summary>
    Private _frmGraf_rbPaging1 As String = "Prikazuj po"
    Private _frmGraf_rbPaging2 As String = "redova"
    Private _frmGraf_rbSvi As String = "Prikaz svih podataka"
    Private _frmGraf_rbZa As String = "od većeg prema manjem"
    Private _frmGraf_TabText As String = "Statistika"
    Private _frmGraf_tskFrmDobavljaci As String = "Uključi dobavljače"
    Private _frmGraf_tskFrmNapredno As String = "Opcije prikaza"
    Private _frmGraf_tvwArtikli As String = "Artikli"
    Private _frmGraf_tvwDani As String = "Dani"
    Private _frmGraf_tvwDobavljaci As String = "Dobavljači"
    Private _frmGraf_tvwIznos As String = "Iznos"
    Private _frmGraf_tvwKolicina As String = "Količina"
    Private _frmGraf_tvwKupci As String = "Kupci"
    Private _frmGraf_tvwNabava As String = "Nabava"
    Private _frmGraf_tvwOdnosNabavaProdaja As String = "Odnos nabava - prodaja"
    Private _frmGraf_tvwPoArtiklima As String = "Po artiklima"
    Private _frmGraf_tvwPoDanima As String = "Po danima"
    Private _frmGraf_tvwPoDobavljacima As String = "Po dobavljacima"
    Private _frmGraf_tvwProdaja As String = "Prodaja"
    Private _frmGraf_tvwUsluge As String = "Usluge"

    Private _frmImportExcel_Brisanje As String = "Brisanje"
    Private _frmImportExcel_BrisiPrazneKolone As String = "Briši prazne kolone"
    Private _frmImportExcel_BrisiPrazneRedove As String = "Briši prazne redove"
    Private _frmImportExcel_GrupaArtikala As String = "Grupa artikala"
    Private _frmImportExcel_GrupeArtikala As String = "Grupe artikala"
    Private _frmImportExcel_MjerneJednice As String = "Mjerne jednice"
    Private _frmImportExcel_mnDefiniranje As String = "Definiraj kolonu kao"
    Private _frmImportExcel_PorezneStope As String = "Porezne stope"
    Private _frmImportExcel_PromijeniOznaceneRedove As String = "Promijeni OZNAČENE redove"
    Private _frmImportExcel_PromijeniSVERedove As String = "Promijeni SVE redove"
    Private _frmImportExcel_tMnBrisiKolone As String = "Briši označene kolone"
    Private _frmImportExcel_tMnBrisiRedove As String = "Briši označene redove"
    Private _frmImportExcel_tMnBrisiSheet As String = "Briši odabranu tabelu (Sheet)"
    Private _frmImportExcel_UputeZaUvozArtikala As String = "Upute za uvoz artikala"
    Private _frmImportExcel_UVOZARTIKALA As String = "UVOZ ARTIKALA"
    Private _frmImportExcel_UvozNaSkladiste As String = "Uvoz na skladište :"


    Private _frmIspisKartica_Metoda As String = "Metoda"
    Private _frmIspisKartica_SvakaKarticaNaSvojList As String = "Svaka kartica na svoj list"
    Private _frmIspisKartica_SveKarticeZajedno As String = "Sve kartice zajedno"
    ''' <summary>
    ''' The space after ispis is part of the stored value.
    ''' </summary>
    Private _frmIspisKnjiga_OdabirParametara As String = "Odaberite parametre za ispis "

    Private _frmIspisKnjigaPartneri_SamoNepodmireni As String = "Samo nepodmireni"
    Private _frmIspisKnjigaPartneri_SamoPodmireni As String = "Samo podmireni"
    Private _frmIspisKnjigaPartneri_SviRacuni As String = "Svi računi"

    Private _frmJezici_BrisiJezik As String = "Briši jezik"
    Private _frmJezici_chkOsnovni As String = "Osnovni jezik za ispis dokumenata"
    Private _frmJezici_GoogleNazivJezika As String = "Google Translator - naziv jezika"
    Private _frmJezici_KolonaOpisOpcije As String = "Opis opcije"
    Private _frmJezici_KolonaTekst As String = "Tekst"
    Private _frmJezici_Label1 As String = "Jezik"
    Private _frmJezici_lnkDodaj As String = "Dodaj novi jezik"
    Private _frmJezici_lnkPromijenaPonisti As String = "Vrati osnovne"
    Private _frmJezici_lnkUrediJezik As String = "Uredi jezik"
    Private _frmJezici_NazivJezika As String = "Naziv jezika"
    Private _frmJezici_PrevodGoogle As String = "Prevedi uz pomoć Google Translator-a"

    Private _frmMail_btnSaljiPoruku As String = "Šalji poruku"
    Private _frmMail_KolonaMailAdresa As String = "Mail adresa"
    Private _frmMail_KolonaNaslov As String = "Naslov"
    Private _frmMail_KolonaNaziv As String = "Naziv"
    Private _frmMail_KolonaPoruka As String = "Poruka"
    ''' <summary>
    ''' Kopija, Naslov poruke, Nevidljiva kopija, Primatelj, Privitak and Tekst poruke each end in "
    ''' :" without a trailing space.
    ''' </summary>
    Private _frmMail_Kopija As String = "Kopija :"
    Private _frmMail_Makni As String = "Makni"
    Private _frmMail_NaslovPoruke As String = "Naslov poruke :"
    Private _frmMail_NevidljivaKopija As String = "Nevidljiva kopija :"
    Private _frmMail_Primatelj As String = "Primatelj :"
    Private _frmMail_Privitak As String = "Privitak :"
    ''' <summary>
    ''' Stored in capitals. _frmPlaner_Sakrij holds the same word in mixed case.
    ''' </summary>
    Private _frmMail_SAKRIJ As String = "SAKRIJ"
    Private _frmMail_TekstPoruke As String = "Tekst poruke :"
    ''' <summary>
    ''' Same text as _Global_Trazi.
    ''' </summary>
    Private _frmMail_Trazi As String = "Traži"
    Private _frmMail_Uzmi As String = "Uzmi"
    Private _frmMail_WindowText As String = "Nova poruka"

    Private _frmNarudzbenice_btnSpremi As String = "Izvoz narudžbenica"
    Private _frmNarudzbenice_tMnNova As String = "Nova narudžbenica"
    Private _frmNarudzbenice_tMnNovaIno As String = "Nova inozemna narudžbenica"
    Private _frmNarudzbenice_tMnNovaInoLike As String = "Inozemna narudžbenica na temelju označene"
    Private _frmNarudzbenice_tMnNovaLike As String = "Narudžbenica na temelju označene"
    Private _frmNarudzbenice_tMnPrenosDostavnica As String = "U dostavnicu dobavljača"

    Private _frmNormativi_dokNormativ As String = "Specifikacije normativa"
    Private _frmNormativi_TabText As String = "Normativi i grupe"
    Private _frmNormativi_tBtnNoviNormativ As String = "Unos novog normativa"

    Private _frmOdabirZiro_Label1 As String = "Odaberite žiro račun na koji želite uplatiti sredstva"

    ''' <summary>
    ''' Every _frmOpomene value is stored in capitals. PRIVITAK : is the only one with a colon.
    ''' </summary>
    Private _frmOpomene_Label2 As String = "POSTAVKE PORUKE"
    Private _frmOpomene_Label1 As String = "POPIS KUPACA KOJIMA SE ŠALJE OPOMENA"
    Private _frmOpomene_Label3 As String = "PRIVITAK :"
    Private _frmOpomene_Label5 As String = "TEKST PORUKE"
    Private _frmOpomene_Lable4 As String = "NASLOV PORUKE"
    Private _frmOpomene_Salji As String = "ŠALJI PORUKE"

    Private _frmOstalo_Grupe As String = "Grupe"
    Private _frmOstalo_Mjere As String = "Mjere"
    Private _frmOstalo_NaciniPlacanja As String = "Načini plaćanja"
    Private _frmOstalo_NazivGrupeArtikala As String = "Naziv grupe artikala"
    Private _frmOstalo_NazivMjerneJedinice As String = "Naziv mjerne jedinice"
    Private _frmOstalo_NazivPoreza As String = "Naziv poreza"
    Private _frmOstalo_NazivSkladista As String = "Naziv skladišta"
    Private _frmOstalo_Porezi As String = "Porezi"
    Private _frmOstalo_Skladista As String = "Skladišta"
    Private _frmOstalo_Stopa As String = "Stopa"
    Private _frmOstalo_TabText As String = "Osnovni podatci"
    Private _frmOstalo_DostavljaciLink As String = "Operateri"
    ''' <summary>
    ''' Ends in " :". _frmPartneri_KontaktIme holds the same three words without it.
    ''' </summary>
    Private _frmOstalo_DostavljaciImeDostavljac As String = "Ime i prezime :"

    Private _frmOtpremnice_TabText As String = "Otpremnice"
    Private _frmOtpremnice_tBtnSpremi As String = "Izvoz otpremnice"
    Private _frmOtpremnice_tBtnUnos As String = "Nova otpremnica"
    Private _frmOtpremnice_tBtnURacun As String = "U račun"
    Private _frmOtpremnice_tMnDostavniceArtikli As String = "Dostavnice kao artikli"

    Private _frmPartneri_BrisanjeOznacenih As String = "Brisanje označenih partnera"
    Private _frmPartneri_DetaljniPrikaz As String = "Detaljni prikaz"
    Private _frmPartneri_Kontakti As String = "Kontakti"
    Private _frmPartneri_KontaktIme As String = "Ime i prezime"
    ''' <summary>
    ''' Has no trailing space or colon, so a search term appended to it needs a separator.
    ''' </summary>
    Private _frmPartneri_NazivSadrzi As String = "Naziv sadrži"
    Private _frmPartneri_PopisPartnera As String = "Popis partnera"
    Private _frmPartneri_TablicniPrikaz As String = "Tablični prikaz"

    Private _frmPlaner_BrisiDogadjaj As String = "Briši događaj"
    Private _frmPlaner_lnkSinkroniziraj As String = "SINKRONIZIRAJ PODATKE"
    ''' <summary>
    ''' minuta and sat are lowercase unit words with no padding.
    ''' </summary>
    Private _frmPlaner_Minuta As String = "minuta"
    Private _frmPlaner_Sakrij As String = "Sakrij"
    Private _frmPlaner_Sat As String = "sat"
    Private _frmPlaner_Sinkronizacija As String = "Sinkronizacija"
    Private _frmPlaner_UrediTekst As String = "Uredi tekst"
    Private _frmPlaner_VremenskiPeriod As String = "Vremenski period"

    Private _frmPonude_btnNovi As String = "Nova ponuda"
    Private _frmPonude_btnSpremi As String = "Izvoz ponuda"
    Private _frmPonude_NoviInoLike As String = "Inozemna ponuda na temelju označene"
    Private _frmPonude_TabText As String = "Ponude"
    Private _frmPonude_tMNInozemna As String = "Inozemna ponuda"
    Private _frmPonude_tMnNoviIno As String = "Nova inozemna ponuda"
    Private _frmPonude_tMnNoviLike As String = "Ponuda na temelju označene"
    Private _frmPonude_tMnPrenosDostavnica As String = "U novu otpremnicu"

    Private _frmPovratDobavljaci_IznosNabave As String = "Iznos nabave"
    Private _frmPovratDobavljaci_IznosProdaja As String = "Iznos prodaja"
    Private _frmPovratDobavljaci_NovaPovratnica As String = "Nova povratnica"
    Private _frmPovratDobavljaci_tBtnSpremi As String = "Izvoz povratnice"

    Private _frmPovratKupci_NabavneCijene As String = "Nabavne cijene"
    Private _frmPovratKupci_TabText As String = "Povratnice kupaca"
    Private _frmPovratKupci_TemeljniDokument As String = "Temeljni dokument"

    Private _frmPredlozakPonude_TabText As String = "Predložak za ispis"

    ''' <summary>
    ''' The trailing spaces are part of each value. _frmProdajaRate_Svakih below has no trailing
    ''' space, while both Svakog fields do.
    ''' </summary>
    Private _frmProdajaPeriodicni_Svakih As String = "svakih "
    Private _frmProdajaPeriodicni_Svakog As String = "svakog "

    Private _frmProdajaRate_Aktivan As String = "Aktivan"
    Private _frmProdajaRate_Aktivna As String = "Aktivna"
    Private _frmProdajaRate_Bekonacno As String = "Bekonačno"
    Private _frmProdajaRate_BrojIzvrsavanja As String = "Broj izvršavanja"
    Private _frmProdajaRate_BrojRata As String = "Broj rata"
    ''' <summary>
    ''' prvi, drugi, treći and četvrti are lowercase and unpadded. Each is a separate field.
    ''' </summary>
    Private _frmProdajaRate_Cetvrti As String = "četvrti"

    'Ova varijabala prilagođena da se može koristiti u formi Konfiguracija + PeriodicniDokument
    Private _frmUnosProdajaRate_Label5 As String = "<RATA> = ispis trenutne rate" & vbCrLf & "<RATA_UKUPNO> = ispis broja rata ukupno"

    Private _frmProdajaRate_chkNaziviArtikalaTekst As String = "U nazive artikala dodaj tekst"
    Private _frmProdajaRate_Dan As String = "dan"
    Private _frmProdajaRate_DatumZavrsetka As String = "Datum završetka"
    Private _frmProdajaRate_DefiniranjeTermina As String = "Definiranje termina"
    Private _frmProdajaRate_DodatniTekst As String = "Dodatni tekst"
    Private _frmProdajaRate_Drugi As String = "drugi"
    Private _frmProdajaRate_Godina As String = "godina"
    Private _frmProdajaRate_Izvrseno As String = "Izvršeno"
    ''' <summary>
    ''' Lowercase with no padding, so a preceding ordinal needs a separator: "prvi" &amp; " " &amp;
    ''' "u mjesecu" gives "prvi u mjesecu".
    ''' </summary>
    Private _frmProdajaRate_Label4 As String = "u mjesecu"
    Private _frmProdajaRate_Mjesec As String = "mjesec"
    Private _frmProdajaRate_Osnovno As String = "Osnovno"
    Private _frmProdajaRate_Pauziran As String = "Pauziran"
    Private _frmProdajaRate_PeriodicniDokumenti As String = "Periodični dokumenti"
    Private _frmProdajaRate_Pocetak As String = "Početak"
    Private _frmProdajaRate_Ponisti As String = "Poništi"
    Private _frmProdajaRate_PrihvatiPromijene As String = "Prihvati promjene"
    Private _frmProdajaRate_ProdajaNaRate As String = "Prodaja na rate"
    Private _frmProdajaRate_Prvi As String = "prvi"
    Private _frmProdajaRate_Rata As String = "Rata"
    Private _frmProdajaRate_GroupBox1 As String = "Izrada rata"
    Private _frmProdajaRate_rbKorisnikDefinira As String = "ručni unos datuma i iznosa rate"
    Private _frmProdajaRate_Realizirano As String = "Realizirano"
    ''' <summary>
    ''' svaki and svakog keep a trailing space, so "svaki " &amp; "dan" gives "svaki dan". Joining
    ''' _frmProdajaRate_Svakih with "2" gives "svakih2".
    ''' </summary>
    Private _frmProdajaRate_Svaki As String = "svaki "
    Private _frmProdajaRate_Svakih As String = "svakih"
    Private _frmProdajaRate_Svakog As String = "svakog "
    Private _frmProdajaRate_Tjedan As String = "tjedan"
    Private _frmProdajaRate_Treci As String = "treći"
    Private _frmProdajaRate_UkupnoIznos As String = "Ukupno iznos"
    Private _frmProdajaRate_Zadano As String = "Zadano"
    Private _frmProdajaRate_ZadnjaRata As String = "Zadnja rata"
    Private _frmProdajaRate_ZavrsetakAkcije As String = "Završetak akcije"

    ''' <summary>
    ''' A full phrase. The fields below alternate between uplata and isplata forms, each stored
    ''' separately.
    ''' </summary>
    Private _frmRacuniPlacanje_tekstUlazniRacun As String = "Isplata po ulaznom računu"
    Private _frmRacuniPlacanje_DatumIsplate As String = "Datum isplate"
    Private _frmRacuniPlacanje_DatumUplate As String = "Datum uplate"
    Private _frmRacuniPlacanje_IznosUplate As String = "Iznos uplate"
    Private _frmRacuniPlacanje_IznosIsplate As String = "Iznos isplate"
    Private _frmRacuniPlacanje_PopisUplataPoRacunu As String = "Popis uplata po računu"
    Private _frmRacuniPlacanje_PopisIsplataPoRacunu As String = "Popis isplata na račun"
    ''' <summary>
    ''' RAČUN IZNOS, RAZLIKA, UPLATA UKUPNO and ISPLATA UKUPNO are in capitals and end in " :"
    ''' without a trailing space.
    ''' </summary>
    Private _frmRacuniPlacanje_RACUNIZNOS As String = "RAČUN IZNOS :"
    Private _frmRacuniPlacanje_RAZLIKA As String = "RAZLIKA :"
    Private _frmRacuniPlacanje_SPREMIUPLATU As String = "SPREMI UPLATU"
    Private _frmRacuniPlacanje_SPREMIISPLATU As String = "SPREMI ISPLATU"
    Private _frmRacuniPlacanje_UplataNaZiroRacun As String = "Uplata na žiro račun"
    Private _frmRacuniPlacanje_IsplataSaZiroRacuna As String = "Isplata sa žiro računa"
    Private _frmRacuniPlacanje_UPLATAUKUPNO As String = "UPLATA UKUPNO :"
    Private _frmRacuniPlacanje_ISPLATAUKUPNO As String = "ISPLATA UKUPNO :"
    Private _frmRacuniPlacanje_ZATVORI As String = "ZATVORI"

    ''' <summary>
    ''' The final period is part of the value here and in _frmSifreProizvoda_Label1.
    ''' </summary>
    Private _frmSifrePartneri_OdaberitePartnera As String = "Odaberite partnera."

    Private _frmSifreProizvoda_GrupaProizvoda As String = "Grupa proizvoda :"
    Private _frmSifreProizvoda_Label1 As String = "Odaberite stavku koju želite dodati na račun."
    Private _frmSifreProizvoda_Roba As String = "Roba"
    Private _frmSifreProizvoda_Usluge As String = "Usluge"

    Private _frmTecaj_NovaValuta As String = "Nova valuta"
    Private _frmTecaj_NoviTecaj As String = "Novi tečaj"
    Private _frmTecaj_OsnovnaValuta As String = "Osnovna valuta"
    Private _frmTecaj_OznakaZaIspis As String = "Oznaka"
    Private _frmTecaj_PopisValuta As String = "Popis valuta"

    ''' <summary>
    ''' Every _frmToDo text is in capitals. U PONUDU and U RAČUN put "U " before the words held by
    ''' _frmToDo_PONUDA and _frmToDo_RACUN.
    ''' </summary>
    Private _frmToDo_ODUSTANI As String = "ODUSTANI"
    Private _frmToDo_PONUDA As String = "PONUDA"
    Private _frmToDo_RACUN As String = "RAČUN"
    Private _frmToDo_UPONUDU As String = "U PONUDU"
    Private _frmToDo_URACUN As String = "U RAČUN"

    Private _frmTraziDetaljnoPartneri_FILTRIRAJPOPIS As String = "FILTRIRAJ POPIS"
    ''' <summary>
    ''' vbCrLf joins two sentences so that they appear on separate lines. The doubled quotes produce
    ''' single quote marks around Dalje &gt;&gt;&gt;.
    ''' </summary>
    Private _frmTraziDetaljnoPartneri_Label1 As String = "Odaberite artikle i usluge za koje želite vidjeti dokumente i kliknite na link ""Dalje >>>""." & vbCrLf & "Na popisu će biti prikazani samo dokumenti koji sadrže odabrane artikle i usluge."

    Private _frmTraziDetaljnoRacuni__PregledOznacenih As String = "Pregled označenih"
    ''' <summary>
    ''' The trailing space after PRIHVATI is part of the value.
    ''' </summary>
    Private _frmTraziDetaljnoRacuni__PRIHVATI As String = "PRIHVATI "
    Private _frmTraziDetaljnoRacuni_PopisUsluga As String = "Popis usluga"

    ''' <summary>
    ''' Several of these texts match _frmFakture and _Global texts word for word, such as Izvoz
    ''' računa and Novi na temelju označenog, but they live in their own fields.
    ''' </summary>
    Private _frmUFakture_tBtnNovi As String = "Novi račun"
    Private _frmUFakture_tBtnSpremi As String = "Izvoz računa"
    Private _frmUFakture_tMnNovaPonuda As String = "U novu ponudu"
    Private _frmUFakture_tMnNoviIno As String = "Novi inozemni račun"
    Private _frmUFakture_tMnNoviInoLike As String = "Inozemni na temelju označenog"
    Private _frmUFakture_tMnNoviLike As String = "Novi na temelju označenog"

    ''' <summary>
    ''' Same text as _frmUnosUsluga_NovaSifra.
    ''' </summary>
    Private _frmUnosArtikal_NovaSifra As String = "Nova šifra"
    Private _frmUnosArtikal_UnosNaSkladiste As String = "Unos na skladište"

    ''' <summary>
    ''' The btnSpremi and Spremi captions in the _frmUnos groups are stored in capitals.
    ''' </summary>
    Private _frmUnosDostavnice_btnSpremi As String = "SPREMI OTPREMNICU"
    Private _frmUnosDostavnice_TabText As String = "Unos otpremnice"

    Private _frmUnosDostavniceDobavljaca_btnSpremi As String = "SPREMI DOSTAVNICU"
    Private _frmUnosDostavniceDobavljaca_Label2 As String = "Dobavljačev broj dostavnice"
    Private _frmUnosDostavniceDobavljaca_Label5 As String = "Broj dostavnice :"
    Private _frmUnosDostavniceDobavljaca_Odgoda As String = "Rok za izradu računa :"
    Private _frmUnosDostavniceDobavljaca_TabText As String = "Unos dostavnice dobavljača"

    Private _frmUnosFakturaDostavnica_BrojOtpremnice As String = "Broj otpremnice"

    Private _frmUnosInoPonude_BrojPonude As String = "Broj ponude"
    Private _frmUnosInoPonude_JezikZaIspisPonude As String = "Jezik za ispis ponude"
    Private _frmUnosInoPonude_PonudaJeUValuti As String = "Ponuda je u valuti"
    Private _frmUnosInoPonude_PonudaVrijedi As String = "Ponuda vrijedi"
    Private _frmUnosInoPonude_SpremiPonudu As String = "SPREMI PONUDU"

    Private _frmUnosInoRacun_TabText As String = "Unos inozemnog računa"
    ''' <summary>
    ''' Fully capitalised, unlike the mixed-case _frmUnosInoPonude_JezikZaIspisPonude.
    ''' </summary>
    Private _frmUnosInoRacun_JezikZaIspis As String = "JEZIK ZA ISPIS RAČUNA"
    Private _frmUnosInoRacun_PrevediNaziveArtikala As String = "Prevedi nazive artikala"
    Private _frmUnosInoRacun_RacunJeUValuti As String = "Račun je u valuti"
    Private _frmUnosInoRacun_UnosArtikalaUValuti As String = "Unos artikala je u valuti"

    Private _frmUnosNarudzbe_Label5 As String = "Broj narudžbenice"

    Private _frmUnosNarudzbenice_btnSpremi As String = "SPREMI NARUDŽBENICU"
    Private _frmUnosNarudzbenice_chkUcitavanjeDobavljacJeNabavljac As String = "Od dobavljača je roba već nabavljana"
    ''' <summary>
    ''' Ends with a space after jednaka, so an appended number stays separated: this text &amp; 5
    ''' ends in "jednaka 5".
    ''' </summary>
    Private _frmUnosNarudzbenice_KolicinaRobeNaSkladictuJeManjaIliJednaka As String = "Količina robe na skladištu je manja ili jednaka "
    Private _frmUnosNarudzbenice_Label1 As String = "Kolone označene sa (*) su obavezne"
    ''' <summary>
    ''' The capitalised prompt ends in a space after SKLADIŠTA, and that space is part of the stored
    ''' value.
    ''' </summary>
    Private _frmUnosNarudzbenice_lnkOdabirParametara As String = "ODABERITE PARAMETRE ZA UČITAVANJE ARTIKALA SA SKLADIŠTA "
    Private _frmUnosNarudzbenice_PopisArtikala As String = "POPIS ARTIKALA"
    ''' <summary>
    ''' Starts in lowercase and ends in a space. Text placed after it stays separated, but text
    ''' placed before it must end in its own space.
    ''' </summary>
    Private _frmUnosNarudzbenice_PostoProdaneRobeURazdobljuOd As String = "prodane robe u razdoblju od "
    Private _frmUnosNarudzbenice_Postotak As String = "Postotak"
    Private _frmUnosNarudzbenice_TabText As String = "Unos narudžbenice"
    Private _frmUnosNarudzbenice_chkUcitavanjeKolicinaNarudzbenica As String = "Količina robe na narudžbenici"
    Private _frmUnosNarudzbenice_UcitajArtikle As String = "UČITAJ ARTIKLE U NARUDŽBENICU"
    Private _frmUnosNarudzbenice_UcitajRobuSamoPromet As String = "Učitaj samo robu koja je imala prodaju u razdoblju od"
    Private _frmUnosNarudzbenice_UcitajSvuRobuNaSkladistu As String = "Učitaj svu robu na skladištu"
    Private _frmUnosNarudzbenice_UcitavanjeArtikala As String = "UČITAVANJE ARTIKALA"
    Private _frmUnosNarudzbenice_VrijediDana As String = "Vrijedi (dana)"

    Private _frmUnosPartner_Text As String = "Unos partnera"
    ''' <summary>
    ''' The doubled quotes produce single quote marks around the example text.
    ''' </summary>
    Private _frmUnosPartner_DodatniPodatak As String = "Dodatni podatak (npr. ""Informatičke usluge"")"
    ''' <summary>
    ''' The parentheses and the comma are part of the value.
    ''' </summary>
    Private _frmUnosPartner_Sjediste As String = "Sjedište (grad, mjesto)"

    Private _frmUnosPonude_chkPeriodicnaPonuda As String = "Periodična ponuda"
    Private _frmUnosPonude_TabText As String = "Unos ponude"

    Private _frmUnosPovratnice_BrojPovratnice As String = "Broj povratnice"
    Private _frmUnosPovratnice_btnSpremi As String = "SPREMI POVRATNICU"
    ''' <summary>
    ''' Has a space after the period, like _frmArtikli_clmProsjekNabCijena and unlike the
    ''' "Nab.cijena" in _NabavnaCijena.
    ''' </summary>
    Private _frmUnosPovratnice_colNabCijena As String = "Nab. cijena"

    Private _frmUnosPovratniceDobavljacu_TabText As String = "Povratnica dobavljaču"

    Private _frmUnosPovratniceKupcu_chkGenerirajPovratniceDobavljacu As String = "Generiraj povratnicu dobavljaču"
    Private _frmUnosPovratniceKupcu_colChkPovrat As String = "Povrat"
    Private _frmUnosPovratniceKupcu_Label3 As String = "Označite artikle koji su vraćeni i upišite količine"
    Private _frmUnosPovratniceKupcu_NaTemeljuDokumenta As String = "Na temelju dokumenta"
    Private _frmUnosPovratniceKupcu_TabText As String = "Unos povrata robe od kupca"

    Private _frmUnosProdajaRate_btnSpremi As String = "SPREMI PRODAJU"
    ''' <summary>
    ''' Ends in " :" without a trailing space.
    ''' </summary>
    Private _frmUnosProdajaRate_DatumPocetak As String = "Datum početka prodaje :"
    Private _frmUnosProdajaRate_IzradaRata As String = "Izrada rata"
    Private _frmUnosProdajaRate_Label6 As String = "POPIS RATA"
    Private _frmUnosProdajaRate_RateDefiniranjePravila As String = "Rate - definiranje pravila"
    Private _frmUnosProdajaRate_Uvecanje As String = "Uvećanje"
    ''' <summary>
    ''' This value ends in a space, while _frmUnosZiro_SpremiRacun holds the same words with none.
    ''' The two are not interchangeable where the exact text matters.
    ''' </summary>
    Private _frmUnosRacuna_btnSpremi As String = "SPREMI RAČUN "
    Private _frmUnosRacuna_lbBroj As String = "Broj računa"
    Private _frmUnosRacuna_TabText As String = "Unos računa"

    ''' <summary>
    ''' Two window texts and two Label prompts. Each prompt is a full instruction beginning with
    ''' Unesite.
    ''' </summary>
    Private _frmUnosSkladista_WinTextGrupaPartnera As String = "Unos grupe partnera"
    Private _frmUnosSkladista_WinTextSkladiste As String = "Unos skladišta"
    Private _frmUnosSkladista_Label1 As String = "Unesite naziv novog skladišta"
    Private _frmUnosSkladista_Label2 As String = "Unesite naziv grupe partnera"

    Private _frmUnosUlazniRacun_DobavljacBrojRacun As String = "Dobavljačev broj računa"
    Private _frmUnosUlazniRacun_TabText As String = "Unos robe"

    Private _frmUnosUlaznogRacuna_TabText As String = "Unos ulaznog računa"

    Private _frmUnosUplata_ISPLATA As String = "ISPLATA"
    Private _frmUnosUplata_Label4 As String = "Datum unosa"
    Private _frmUnosUplata_UPLATA As String = "UPLATA"

    Private _frmUnosUsluga_NovaSifra As String = "Nova šifra"

    Private _frmUnosValute_btnSpremi As String = "SPREMI VALUTU"
    Private _frmUnosValute_SifraValute As String = "Šifra valute"

    Private _frmUnosZiro_lbBrojRacuna As String = "Unesite broj žiro računa"
    Private _frmUnosZiro_PocetnoStanje As String = "Početno stanje"
    Private _frmUnosZiro_PoslovnaBanka As String = "Poslovna banka"
    Private _frmUnosZiro_SpremiRacun As String = "SPREMI RAČUN"

    Private _frmUsluge_BrisanjeToolTip As String = "Brisanje označenih usluga"
    Private _frmUsluge_btnPopisExcel As String = "Popis usluga u Excel"
    Private _frmUsluge_btnSpremiPdf As String = "Popis usluga u PDF"
    Private _frmUsluge_btnSpremiWord As String = "Popis usluga u Word"
    ''' <summary>
    ''' jednaka, manja od and veća od are lowercase comparison words without padding.
    ''' </summary>
    Private _frmUsluge_chkJednaka As String = "jednaka"
    Private _frmUsluge_FiltriranjePopisa As String = "Filtriranje popisa"
    Private _frmUsluge_KnjigaPrometaPDF As String = "Knjiga prometa usluga u PDF"
    Private _frmUsluge_KnjigaPrometaWord As String = "Knjiga prometa usluga u Word"
    Private _frmUsluge_lnkKnjigaPrometaUsluga As String = "Knjiga prometa usluga"
    Private _frmUsluge_lnkPopisUsluga As String = "Popis usluga"
    Private _frmUsluge_ManjaOd As String = "manja od"
    Private _frmUsluge_NazivUsluge As String = "Naziv usluge"
    Private _frmUsluge_NovaUsluga As String = "Nova usluga"
    Private _frmUsluge_SifraUsluge As String = "Šifra usluge"
    Private _frmUsluge_VecaOd As String = "veća od"

    Private _frmZirac_FiltrirajPodatke As String = "Filtriraj podatke"
    Private _frmZirac_Filtriranje As String = "Filtriranje"
    Private _frmZirac_Isplate As String = "Isplate"
    Private _frmZirac_PopisUplataIsplata As String = "Popis uplata/isplata"
    Private _frmZirac_Racun As String = "Račun"
    Private _frmZirac_Sve As String = "Sve"
    Private _frmZirac_Uplate As String = "Uplate"
    Private _frmZirac_Vrsta As String = "Vrsta"
    Private _frmZirac_ZiroRacuni As String = "Žiro računi"
    ''' <summary>
    ''' Holds the same text as _frmZirac_ZiroRacuni on the line before it. The two fields can still
    ''' be given different texts.
    ''' </summary>
    Private _frmZirac_Novi As String = "Žiro računi"
    Private _frmZirac_PopisZiroRacuna As String = "Popis žiro računa"

#End Region

    ''' <summary>
    ''' Steps run in a fixed order: the flag, then the options, then the empty languages table, then
    ''' the language list, and finally the default language. All the field texts above already hold
    ''' their Croatian values when this body starts, because field initialisers run before it.
    ''' </summary>
    Public Sub New(inOpcijeLokalno As Tipovi.OpcijeLokalno, inOpcijeTvrtka As Tipovi.OpcijeTvrtka)
        ' Set first, so it is already True while RefreshJezika and UcitajOsnovni run. Nothing in
        ' this constructor sets it back.
        _popunjavam = True
        ' The options are stored before either call at the end, so they are in place while the
        ' languages load.
        bOpcijeLokalno = inOpcijeLokalno
        ' Both arguments are stored exactly as given. No check is made on either one here, so
        ' whatever the caller supplies is what the later calls see.
        bOpcijeTvrtka = inOpcijeTvrtka

        ' A new, empty table is created on every construction. "Jezici" becomes its TableName.
        _TablicaJezici = New DataTable("Jezici")
        ' The columns must exist before RefreshJezika runs, because a row can only hold values for
        ' columns that are defined. The order is ID, Naziv, Osnovni, GID, Veznik.
        With _TablicaJezici.Columns
            ' A value stored in this Integer column must convert to Int32. Otherwise ADO.NET
            ' throws an ArgumentException when the value is set.
            .Add("ID", GetType(Integer))
            ' Naziv is a String column. DataColumn.AllowDBNull is True by default, so a row may
            ' leave this cell as DBNull.
            .Add("Naziv", GetType(String))
            ' Osnovni is an Integer column, not a Boolean one, so rows store a number here.
            .Add("Osnovni", GetType(Integer))
            ' GID is the fourth column and is typed Integer, like ID and Osnovni. No primary key
            ' or unique constraint is set on any column here, so the table itself does not reject
            ' rows with duplicate ID values.
            .Add("GID", GetType(Integer))
            ' A String column, the same type as the _Veznik field.
            .Add("Veznik", GetType(String))
        End With

        ' The language list is loaded first, and only then does UcitajOsnovni apply the default
        ' language. Swapping the two calls would apply the default before the list has been
        ' filled.
        RefreshJezika()
        ' UcitajOsnovni runs last, after _popunjavam, the options, the table columns and
        ' RefreshJezika. An exception from either call leaves the constructor, and the caller gets
        ' no object.
        UcitajOsnovni()
    End Sub

End Class

' Holds a set of display strings as bindable properties and raises a change notification, by
' property name, whenever one is assigned. Most properties are plain: the setter writes a private
' backing field, then calls NotifyPropertyChanged with the property's own name, and the getter
' returns that field. The rest are computed. Their getters join one or two of those backing fields
' with fixed text such as " :", " (px)" or " -> PDF", and their setters discard the value.
' Computed properties cannot announce themselves, so the setters of their base properties raise
' the computed names as well. When a computed property is added or renamed, its base setter must
' be changed with it.
Imports System.ComponentModel

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable

    ''' <summary>
    ''' Plain property. The setter stores the text and announces the change. The getter returns the
    ''' stored text unchanged, with no fallback for Nothing.
    ''' </summary>
    Public Property Global_tBtnPredlozak As String
        Set(value As String)
            ' The field is written before NotifyPropertyChanged runs, so a handler that reads
            ' Global_tBtnPredlozak during the notification already sees the new text. Swapping
            ' these two lines would let that handler read the old value.
            _Global_tBtnPredlozak = value
            ' The name is passed as a string literal, so it must match the property name exactly.
            ' If the property is renamed and this literal is not, the notification names something
            ' other than this property. No equality check comes first, so assigning the same text
            ' again still raises the notification.
            NotifyPropertyChanged("Global_tBtnPredlozak")
        End Set
        Get
            Return _Global_tBtnPredlozak
        End Get
    End Property

    Public Property Global_tBtnStorno As String
        Set(value As String)
            _Global_tBtnStorno = value
            NotifyPropertyChanged("Global_tBtnStorno")
        End Set
        Get
            Return _Global_tBtnStorno
        End Get
    End Property

    Public Property Global_tBtnUredi As String
        Set(value As String)
            _Global_tBtnUredi = value
            NotifyPropertyChanged("Global_tBtnUredi")
        End Set
        Get
            Return _Global_tBtnUredi
        End Get
    End Property

    ''' <summary>
    ''' Global_Tecaj is the base for Global_Tecaj_Dvotocka. The computed property has no storage of
    ''' its own and reads _Global_Tecaj directly.
    ''' </summary>
    Public Property Global_Tecaj As String
        Set(value As String)
            _Global_Tecaj = value
            NotifyPropertyChanged("Global_Tecaj")
            ' Global_Tecaj_Dvotocka has an empty setter that raises nothing, so this line is what
            ' tells listeners its text changed. Without it, anything bound to the colon variant
            ' would keep showing the old text after Global_Tecaj is assigned.
            NotifyPropertyChanged("Global_Tecaj_Dvotocka")
        End Set
        Get
            Return _Global_Tecaj
        End Get
    End Property

    ''' <summary>
    ''' Computed from _Global_Tecaj plus a space and a colon. The setter accepts a value and ignores
    ''' it, so assigning to this property changes neither it nor _Global_Tecaj.
    ''' </summary>
    Public Property Global_Tecaj_Dvotocka As String
        Set(value As String)
        End Set
        Get
            ' Example: with _Global_Tecaj set to "ABC", this returns "ABC :". If the field is
            ' still Nothing, VB's & treats it as an empty string and the result is " :".
            Return _Global_Tecaj & " :"
        End Get
    End Property

    ''' <summary>
    ''' Same base-plus-colon pairing as Global_Tecaj, with Global_Telefon_Dvotocka as the dependent
    ''' name.
    ''' </summary>
    Public Property Global_Telefon As String
        Set(value As String)
            _Global_Telefon = value
            NotifyPropertyChanged("Global_Telefon")
            ' The base name is raised first, then the colon variant. Both getters read the same
            ' field, which is already updated, so either order gives consistent values.
            NotifyPropertyChanged("Global_Telefon_Dvotocka")
        End Set
        Get
            Return _Global_Telefon
        End Get
    End Property

    ''' <summary>
    ''' The value is rebuilt on every read from _Global_Telefon. No cached copy exists, so the colon
    ''' text cannot drift from the base text.
    ''' </summary>
    Public Property Global_Telefon_Dvotocka As String
        Set(value As String)
        End Set
        Get
            ' Example: "XY" in the field gives "XY :". The space before the colon is part of the
            ' suffix, not of the stored text.
            Return _Global_Telefon & " :"
        End Get
    End Property

    Public Property Global_tLabRefresh As String
        Set(value As String)
            _Global_tLabRefresh = value
            NotifyPropertyChanged("Global_tLabRefresh")
        End Set
        Get
            Return _Global_tLabRefresh
        End Get
    End Property

    Public Property Global_tMnLike As String
        Set(value As String)
            _Global_tMnLike = value
            NotifyPropertyChanged("Global_tMnLike")
        End Set
        Get
            Return _Global_tMnLike
        End Get
    End Property

    Public Property Global_TrazeniPojam As String
        Set(value As String)
            _Global_TrazeniPojam = value
            NotifyPropertyChanged("Global_TrazeniPojam")
        End Set
        Get
            Return _Global_TrazeniPojam
        End Get
    End Property

    Public Property Global_Trazi As String
        Set(value As String)
            _Global_Trazi = value
            NotifyPropertyChanged("Global_Trazi")
        End Set
        Get
            Return _Global_Trazi
        End Get
    End Property

    Public Property Global_Trazilica As String
        Set(value As String)
            _Global_Trazilica = value
            NotifyPropertyChanged("Global_Trazilica")
        End Set
        Get
            Return _Global_Trazilica
        End Get
    End Property

    ''' <summary>
    ''' Stored as text like every property here. The setter does no parsing or validation, so any
    ''' string, including Nothing or an empty string, is kept exactly as given.
    ''' </summary>
    Public Property Global_TrenutniPorez As String
        Set(value As String)
            _Global_TrenutniPorez = value
            NotifyPropertyChanged("Global_TrenutniPorez")
        End Set
        Get
            Return _Global_TrenutniPorez
        End Get
    End Property

    ''' <summary>
    ''' Base for Global_Ukupno_Dvotocka. Changing this setter's notifications affects both names.
    ''' </summary>
    Public Property Global_Ukupno As String
        Set(value As String)
            _Global_Ukupno = value
            NotifyPropertyChanged("Global_Ukupno")
            ' Required for the same reason as the other colon pairs: the dependent property's own
            ' setter never announces it.
            NotifyPropertyChanged("Global_Ukupno_Dvotocka")
        End Set
        Get
            Return _Global_Ukupno
        End Get
    End Property

    ''' <summary>
    ''' Assigning here has no effect. To change what this returns, assign Global_Ukupno instead.
    ''' </summary>
    Public Property Global_Ukupno_Dvotocka As String
        Set(value As String)
        End Set
        Get
            ' Example: with _Global_Ukupno as "T", this returns "T :".
            Return _Global_Ukupno & " :"
        End Get
    End Property

    Public Property Global_UlazniRacun As String
        Set(value As String)
            _Global_UlazniRacun = value
            NotifyPropertyChanged("Global_UlazniRacun")
        End Set
        Get
            Return _Global_UlazniRacun
        End Get
    End Property

    Public Property Global_Upute As String
        Set(value As String)
            _Global_Upute = value
            NotifyPropertyChanged("Global_Upute")
        End Set
        Get
            Return _Global_Upute
        End Get
    End Property

    Public Property Global_URedu As String
        Set(value As String)
            _Global_URedu = value
            NotifyPropertyChanged("Global_URedu")
        End Set
        Get
            Return _Global_URedu
        End Get
    End Property

    Public Property Global_Uvoz As String
        Set(value As String)
            _Global_Uvoz = value
            NotifyPropertyChanged("Global_Uvoz")
        End Set
        Get
            Return _Global_Uvoz
        End Get
    End Property

    Public Property Global_ValutaPlacanja As String
        Set(value As String)
            _Global_ValutaPlacanja = value
            NotifyPropertyChanged("Global_ValutaPlacanja")
        End Set
        Get
            Return _Global_ValutaPlacanja
        End Get
    End Property

    ''' <summary>
    ''' Plain text holder. Nothing here formats or checks the assigned value.
    ''' </summary>
    Public Property Global_Verzija As String
        Set(value As String)
            _Global_Verzija = value
            NotifyPropertyChanged("Global_Verzija")
        End Set
        Get
            Return _Global_Verzija
        End Get
    End Property

    Public Property Global_VrloHitno As String
        Set(value As String)
            _Global_VrloHitno = value
            NotifyPropertyChanged("Global_VrloHitno")
        End Set
        Get
            Return _Global_VrloHitno
        End Get
    End Property

    ''' <summary>
    ''' Base for Global_WebAdresa_Dvotocka, so one assignment here raises two notifications.
    ''' </summary>
    Public Property Global_WebAdresa As String
        Set(value As String)
            _Global_WebAdresa = value
            NotifyPropertyChanged("Global_WebAdresa")
            ' This second notification is the only signal, in the code above, that
            ' Global_WebAdresa_Dvotocka changed, because that property's setter is empty.
            NotifyPropertyChanged("Global_WebAdresa_Dvotocka")
        End Set
        Get
            Return _Global_WebAdresa
        End Get
    End Property

    ''' <summary>
    ''' Read-only in effect: the value passed to the setter is dropped, and the getter reflects only
    ''' _Global_WebAdresa.
    ''' </summary>
    Public Property Global_WebAdresa_Dvotocka As String
        Set(value As String)
        End Set
        Get
            ' With an empty base text this returns " :", not an empty string, so a caller that
            ' tests for an empty result must test the base property instead.
            Return _Global_WebAdresa & " :"
        End Get
    End Property

    Public Property Global_WordDokument As String
        Set(value As String)
            _Global_WordDokument = value
            NotifyPropertyChanged("Global_WordDokument")
        End Set
        Get
            Return _Global_WordDokument
        End Get
    End Property

    Public Property Global_Zatvori As String
        Set(value As String)
            _Global_Zatvori = value
            NotifyPropertyChanged("Global_Zatvori")
        End Set
        Get
            Return _Global_Zatvori
        End Get
    End Property

    Public Property Global_ZatvoriProzor As String
        Set(value As String)
            _Global_ZatvoriProzor = value
            NotifyPropertyChanged("Global_ZatvoriProzor")
        End Set
        Get
            Return _Global_ZatvoriProzor
        End Get
    End Property

    ''' <summary>
    ''' Base for Global_ZiroRacun_Dvotocka. The two properties share the single _Global_ZiroRacun
    ''' field.
    ''' </summary>
    Public Property Global_ZiroRacun As String
        Set(value As String)
            _Global_ZiroRacun = value
            NotifyPropertyChanged("Global_ZiroRacun")
            ' Keeps the colon variant in step with the base. Remove it and bound displays of the
            ' colon text would go stale.
            NotifyPropertyChanged("Global_ZiroRacun_Dvotocka")
        End Set
        Get
            Return _Global_ZiroRacun
        End Get
    End Property

    ''' <summary>
    ''' The setter takes no action, so writing through data binding to this name leaves the stored
    ''' value unchanged.
    ''' </summary>
    Public Property Global_ZiroRacun_Dvotocka As String
        Set(value As String)
        End Set
        Get
            ' Example: "K" stored gives "K :". The result is recomputed on each read.
            Return _Global_ZiroRacun & " :"
        End Get
    End Property

    Public Property Global_GrupeArtikala As String
        Set(value As String)
            _Global_GrupeArtikala = value
            NotifyPropertyChanged("Global_GrupeArtikala")
        End Set
        Get
            Return _Global_GrupeArtikala
        End Get
    End Property

    Public Property GlobalIspis_InozemniPitajJezik As String
        Set(value As String)
            _GlobalIspis_InozemniPitajJezik = value
            NotifyPropertyChanged("GlobalIspis_InozemniPitajJezik")
        End Set
        Get
            Return _GlobalIspis_InozemniPitajJezik
        End Get
    End Property

    Public Property GlobalIspis_InozemniIznosSlovima As String
        Set(value As String)
            _GlobalIspis_InozemniIznosSlovima = value
            NotifyPropertyChanged("GlobalIspis_InozemniIznosSlovima")
        End Set
        Get
            Return _GlobalIspis_InozemniIznosSlovima
        End Get
    End Property

    Public Property GlobalIspis_InozemniTecaj As String
        Set(value As String)
            _GlobalIspis_InozemniTecaj = value
            NotifyPropertyChanged("GlobalIspis_InozemniTecaj")
        End Set
        Get
            Return _GlobalIspis_InozemniTecaj
        End Get
    End Property

    Public Property GlobalIspis_InozemnePonude As String
        Set(value As String)
            _GlobalIspis_InozemnePonude = value
            NotifyPropertyChanged("GlobalIspis_InozemnePonude")
        End Set
        Get
            Return _GlobalIspis_InozemnePonude
        End Get
    End Property

    Public Property GlobalIspis_InozemniRacuni As String
        Set(value As String)
            _GlobalIspis_InozemniRacuni = value
            NotifyPropertyChanged("GlobalIspis_InozemniRacuni")
        End Set
        Get
            Return _GlobalIspis_InozemniRacuni
        End Get
    End Property

    Public Property GlobalIspis_DokumentMargine As String
        Set(value As String)
            _GlobalIspis_DokumentMargine = value
            NotifyPropertyChanged("GlobalIspis_DokumentMargine")
        End Set
        Get
            Return _GlobalIspis_DokumentMargine
        End Get
    End Property

    Public Property GlobalIspis_Dokument As String
        Set(value As String)
            _GlobalIspis_Dokument = value
            NotifyPropertyChanged("GlobalIspis_Dokument")
        End Set
        Get
            Return _GlobalIspis_Dokument
        End Get
    End Property

    Public Property GlobalIspis_Boja As String
        Set(value As String)
            _GlobalIspis_Boja = value
            NotifyPropertyChanged("GlobalIspis_Boja")
        End Set
        Get
            Return _GlobalIspis_Boja
        End Get
    End Property

    Public Property GlobalIspis_CijMinusPopust As String
        Set(value As String)
            _GlobalIspis_CijMinusPopust = value
            NotifyPropertyChanged("GlobalIspis_CijMinusPopust")
        End Set
        Get
            Return _GlobalIspis_CijMinusPopust
        End Get
    End Property

    ''' <summary>
    ''' Base for GlobalIspis_DatumDokumenta_Dvotocka. The value is any text; no date handling is
    ''' done here.
    ''' </summary>
    Public Property GlobalIspis_DatumDokumenta As String
        Set(value As String)
            _GlobalIspis_DatumDokumenta = value
            NotifyPropertyChanged("GlobalIspis_DatumDokumenta")
            ' Announces the colon variant, whose own setter is empty and cannot announce itself.
            NotifyPropertyChanged("GlobalIspis_DatumDokumenta_Dvotocka")
        End Set
        Get
            Return _GlobalIspis_DatumDokumenta
        End Get
    End Property

    ''' <summary>
    ''' Derived only from _GlobalIspis_DatumDokumenta. Assigning to this property is silently
    ''' ignored.
    ''' </summary>
    Public Property GlobalIspis_DatumDokumenta_Dvotocka As String
        Set(value As String)
        End Set
        Get
            ' With "D" stored, the getter yields "D :". With Nothing stored, it yields " :".
            Return _GlobalIspis_DatumDokumenta & " :"
        End Get
    End Property

    Public Property GlobalIspis_DatumIsporukeRobeIUsluga As String
        Set(value As String)
            _GlobalIspis_DatumIsporukeRobeIUsluga = value
            NotifyPropertyChanged("GlobalIspis_DatumIsporukeRobeIUsluga")
        End Set
        Get
            Return _GlobalIspis_DatumIsporukeRobeIUsluga
        End Get
    End Property

    ''' <summary>
    ''' One setter, three notifications. Two computed properties embed this field, so all three
    ''' names must be raised when it changes.
    ''' </summary>
    Public Property GlobalIspis_DecimaleUKoloni As String
        Set(value As String)
            _GlobalIspis_DecimaleUKoloni = value
            ' Raised first for the base name. The next two lines cover the computed properties
            ' that start with this field's text.
            NotifyPropertyChanged("GlobalIspis_DecimaleUKoloni")
            ' Needed because GlobalIspis_DecimaleUKoloni_Cijena begins with
            ' _GlobalIspis_DecimaleUKoloni, and its own setter raises nothing.
            NotifyPropertyChanged("GlobalIspis_DecimaleUKoloni_Cijena")
            ' Same reason for GlobalIspis_DecimaleUKoloni_Kolicina, which begins with the same
            ' field.
            NotifyPropertyChanged("GlobalIspis_DecimaleUKoloni_Kolicina")
        End Set
        Get
            Return _GlobalIspis_DecimaleUKoloni
        End Get
    End Property

    ''' <summary>
    ''' Joins two fields: this one's base text, then _Global_Cijena wrapped in double quotes from
    ''' Chr(34). The setter is empty.
    ''' </summary>
    Public Property GlobalIspis_DecimaleUKoloni_Cijena As String
        Set(value As String)
        End Set
        Get
            ' No space is inserted between the parts. With "AB" and "C", the result is AB"C", so
            ' any separating space must be part of the first field's text. None of the setters
            ' above raise this name when only _Global_Cijena changes.
            Return _GlobalIspis_DecimaleUKoloni & Chr(34) & _Global_Cijena & Chr(34)
        End Get
    End Property

    ''' <summary>
    ''' Same construction as the Cijena variant, but the quoted part comes from _Global_Kolicina.
    ''' </summary>
    Public Property GlobalIspis_DecimaleUKoloni_Kolicina As String
        Set(value As String)
        End Set
        Get
            ' Example: with "N " and "Q", this returns N "Q". The quotes are added even when
            ' _Global_Kolicina is Nothing, which gives N "".
            Return _GlobalIspis_DecimaleUKoloni & Chr(34) & _Global_Kolicina & Chr(34)
        End Get
    End Property

    Public Property GlobalIspis_Desno As String
        Set(value As String)
            _GlobalIspis_Desno = value
            NotifyPropertyChanged("GlobalIspis_Desno")
        End Set
        Get
            Return _GlobalIspis_Desno
        End Get
    End Property

    Public Property GlobalIspis_DesnoIspodPopisaArtikala As String
        Set(value As String)
            _GlobalIspis_DesnoIspodPopisaArtikala = value
            NotifyPropertyChanged("GlobalIspis_DesnoIspodPopisaArtikala")
        End Set
        Get
            Return _GlobalIspis_DesnoIspodPopisaArtikala
        End Get
    End Property

    Public Property GlobalIspis_DesnoIznadPopisaArtikala As String
        Set(value As String)
            _GlobalIspis_DesnoIznadPopisaArtikala = value
            NotifyPropertyChanged("GlobalIspis_DesnoIznadPopisaArtikala")
        End Set
        Get
            Return _GlobalIspis_DesnoIznadPopisaArtikala
        End Get
    End Property

    Public Property GlobalIspis_DesnoOdNaslova As String
        Set(value As String)
            _GlobalIspis_DesnoOdNaslova = value
            NotifyPropertyChanged("GlobalIspis_DesnoOdNaslova")
        End Set
        Get
            Return _GlobalIspis_DesnoOdNaslova
        End Get
    End Property

    Public Property GlobalIspis_DodatniTekst As String
        Set(value As String)
            _GlobalIspis_DodatniTekst = value
            NotifyPropertyChanged("GlobalIspis_DodatniTekst")
        End Set
        Get
            Return _GlobalIspis_DodatniTekst
        End Get
    End Property

    Public Property GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla As String
        Set(value As String)
            _GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla = value
            NotifyPropertyChanged("GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla")
        End Set
        Get
            Return _GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla
        End Get
    End Property

    Public Property GlobalIspis_Dodatno As String
        Set(value As String)
            _GlobalIspis_Dodatno = value
            NotifyPropertyChanged("GlobalIspis_Dodatno")
        End Set
        Get
            Return _GlobalIspis_Dodatno
        End Get
    End Property

    Public Property GlobalIspis_Dolje As String
        Set(value As String)
            _GlobalIspis_Dolje = value
            NotifyPropertyChanged("GlobalIspis_Dolje")
        End Set
        Get
            Return _GlobalIspis_Dolje
        End Get
    End Property

    Public Property GlobalIspis_Gore As String
        Set(value As String)
            _GlobalIspis_Gore = value
            NotifyPropertyChanged("GlobalIspis_Gore")
        End Set
        Get
            Return _GlobalIspis_Gore
        End Get
    End Property

    Public Property GlobalIspis_IspisPodatakaOTvrtki As String
        Set(value As String)
            _GlobalIspis_IspisPodatakaOTvrtki = value
            NotifyPropertyChanged("GlobalIspis_IspisPodatakaOTvrtki")
        End Set
        Get
            Return _GlobalIspis_IspisPodatakaOTvrtki
        End Get
    End Property

    Public Property GlobalIspis_IspisR1 As String
        Set(value As String)
            _GlobalIspis_IspisR1 = value
            NotifyPropertyChanged("GlobalIspis_IspisR1")
        End Set
        Get
            Return _GlobalIspis_IspisR1
        End Get
    End Property

    Public Property GlobalIspis_IspodDatuma As String
        Set(value As String)
            _GlobalIspis_IspodDatuma = value
            NotifyPropertyChanged("GlobalIspis_IspodDatuma")
        End Set
        Get
            Return _GlobalIspis_IspodDatuma
        End Get
    End Property

    Public Property GlobalIspis_IspodDatumaDokumenta As String
        Set(value As String)
            _GlobalIspis_IspodDatumaDokumenta = value
            NotifyPropertyChanged("GlobalIspis_IspodDatumaDokumenta")
        End Set
        Get
            Return _GlobalIspis_IspodDatumaDokumenta
        End Get
    End Property

    Public Property GlobalIspis_KarticeArtikala As String
        Set(value As String)
            _GlobalIspis_KarticeArtikala = value
            NotifyPropertyChanged("GlobalIspis_KarticeArtikala")
        End Set
        Get
            Return _GlobalIspis_KarticeArtikala
        End Get
    End Property

    ''' <summary>
    ''' Base for three export-labelled variants that append " -&gt; PDF", " -&gt; Word" and " -&gt;
    ''' Excel" to this field.
    ''' </summary>
    Public Property GlobalIspis_KarticePartnera As String
        Set(value As String)
            _GlobalIspis_KarticePartnera = value
            NotifyPropertyChanged("GlobalIspis_KarticePartnera")
            ' Each computed variant is raised by name here, because their setters are empty.
            ' Adding a fourth variant means adding another NotifyPropertyChanged line here.
            NotifyPropertyChanged("GlobalIspis_KarticePartnera_PDF")
            NotifyPropertyChanged("GlobalIspis_KarticePartnera_Word")
            NotifyPropertyChanged("GlobalIspis_KarticePartnera_Excel")
        End Set
        Get
            Return _GlobalIspis_KarticePartnera
        End Get
    End Property

    ''' <summary>
    ''' The setter discards its value. The getter always reflects the current
    ''' _GlobalIspis_KarticePartnera.
    ''' </summary>
    Public Property GlobalIspis_KarticePartnera_PDF As String
        Set(value As String)
        End Set
        Get
            ' Example: "KP" stored gives "KP -> PDF". The arrow text is fixed and is not taken
            ' from any stored field.
            Return _GlobalIspis_KarticePartnera & " -> PDF"
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as the PDF variant, with a fixed " -&gt; Word" suffix.
    ''' </summary>
    Public Property GlobalIspis_KarticePartnera_Word As String
        Set(value As String)
        End Set
        Get
            ' With Nothing stored, the result is " -> Word", because & treats Nothing as an empty
            ' string.
            Return _GlobalIspis_KarticePartnera & " -> Word"
        End Get
    End Property

    ''' <summary>
    ''' The third variant in the group, with a fixed " -&gt; Excel" suffix.
    ''' </summary>
    Public Property GlobalIspis_KarticePartnera_Excel As String
        Set(value As String)
        End Set
        Get
            ' Recomputed on each read, so all three variants show the same base text after one
            ' assignment to GlobalIspis_KarticePartnera.
            Return _GlobalIspis_KarticePartnera & " -> Excel"
        End Get
    End Property

    Public Property GlobalIspis_KnjigaDugovanja As String
        Set(value As String)
            _GlobalIspis_KnjigaDugovanja = value
            NotifyPropertyChanged("GlobalIspis_KnjigaDugovanja")
        End Set
        Get
            Return _GlobalIspis_KnjigaDugovanja
        End Get
    End Property

    Public Property GlobalIspis_KnjigaIzlaznihRacuna As String
        Set(value As String)
            _GlobalIspis_KnjigaIzlaznihRacuna = value
            NotifyPropertyChanged("GlobalIspis_KnjigaIzlaznihRacuna")
        End Set
        Get
            Return _GlobalIspis_KnjigaIzlaznihRacuna
        End Get
    End Property

    Public Property GlobalIspis_KnjigaPrimitakaIIzdataka As String
        Set(value As String)
            _GlobalIspis_KnjigaPrimitakaIIzdataka = value
            NotifyPropertyChanged("GlobalIspis_KnjigaPrimitakaIIzdataka")
        End Set
        Get
            Return _GlobalIspis_KnjigaPrimitakaIIzdataka
        End Get
    End Property

    Public Property GlobalIspis_KnjigaProdajeUsluga As String
        Set(value As String)
            _GlobalIspis_KnjigaProdajeUsluga = value
            NotifyPropertyChanged("GlobalIspis_KnjigaProdajeUsluga")
        End Set
        Get
            Return _GlobalIspis_KnjigaProdajeUsluga
        End Get
    End Property

    Public Property GlobalIspis_KnjigaUlaznihRacuna As String
        Set(value As String)
            _GlobalIspis_KnjigaUlaznihRacuna = value
            NotifyPropertyChanged("GlobalIspis_KnjigaUlaznihRacuna")
        End Set
        Get
            Return _GlobalIspis_KnjigaUlaznihRacuna
        End Get
    End Property

    Public Property GlobalIspis_KPISamoPlaceni As String
        Set(value As String)
            _GlobalIspis_KPISamoPlaceni = value
            NotifyPropertyChanged("GlobalIspis_KPISamoPlaceni")
        End Set
        Get
            Return _GlobalIspis_KPISamoPlaceni
        End Get
    End Property

    Public Property GlobalIspis_Lijevo As String
        Set(value As String)
            _GlobalIspis_Lijevo = value
            NotifyPropertyChanged("GlobalIspis_Lijevo")
        End Set
        Get
            Return _GlobalIspis_Lijevo
        End Get
    End Property

    Public Property GlobalIspis_LijevoIspodPopisaArtikala As String
        Set(value As String)
            _GlobalIspis_LijevoIspodPopisaArtikala = value
            NotifyPropertyChanged("GlobalIspis_LijevoIspodPopisaArtikala")
        End Set
        Get
            Return _GlobalIspis_LijevoIspodPopisaArtikala
        End Get
    End Property

    Public Property GlobalIspis_LijevoIznadPopisaArtikala As String
        Set(value As String)
            _GlobalIspis_LijevoIznadPopisaArtikala = value
            NotifyPropertyChanged("GlobalIspis_LijevoIznadPopisaArtikala")
        End Set
        Get
            Return _GlobalIspis_LijevoIznadPopisaArtikala
        End Get
    End Property

    Public Property GlobalIspis_LinijaIspodZaglavlja As String
        Set(value As String)
            _GlobalIspis_LinijaIspodZaglavlja = value
            NotifyPropertyChanged("GlobalIspis_LinijaIspodZaglavlja")
        End Set
        Get
            Return _GlobalIspis_LinijaIspodZaglavlja
        End Get
    End Property

    Public Property GlobalIspis_LinijaIzmeduOpisaIOstalihPodataka As String
        Set(value As String)
            _GlobalIspis_LinijaIzmeduOpisaIOstalihPodataka = value
            NotifyPropertyChanged("GlobalIspis_LinijaIzmeduOpisaIOstalihPodataka")
        End Set
        Get
            Return _GlobalIspis_LinijaIzmeduOpisaIOstalihPodataka
        End Get
    End Property

    ''' <summary>
    ''' Unlike the colon and suffix pairs, no computed property here reads this field, so the setter
    ''' raises only its own name.
    ''' </summary>
    Public Property GlobalIspis_LOGOTvrtke As String
        Set(value As String)
            _GlobalIspis_LOGOTvrtke = value
            NotifyPropertyChanged("GlobalIspis_LOGOTvrtke")
        End Set
        Get
            Return _GlobalIspis_LOGOTvrtke
        End Get
    End Property

    Public Property GlobalIspis_MargineDokumenta As String
        Set(value As String)
            _GlobalIspis_MargineDokumenta = value
            NotifyPropertyChanged("GlobalIspis_MargineDokumenta")
        End Set
        Get
            Return _GlobalIspis_MargineDokumenta
        End Get
    End Property

    Public Property GlobalIspis_Mjera As String
        Set(value As String)
            _GlobalIspis_Mjera = value
            NotifyPropertyChanged("GlobalIspis_Mjera")
        End Set
        Get
            Return _GlobalIspis_Mjera
        End Get
    End Property

    Public Property GlobalIspis_MSB As String
        Set(value As String)
            _GlobalIspis_MSB = value
            NotifyPropertyChanged("GlobalIspis_MSB")
        End Set
        Get
            Return _GlobalIspis_MSB
        End Get
    End Property

    Public Property GlobalIspis_NaMail As String
        Set(value As String)
            _GlobalIspis_NaMail = value
            NotifyPropertyChanged("GlobalIspis_NaMail")
        End Set
        Get
            Return _GlobalIspis_NaMail
        End Get
    End Property

    ''' <summary>
    ''' Base for GlobalIspis_NaslovDokumenta_Dvotocka. The two share _GlobalIspis_NaslovDokumenta.
    ''' </summary>
    Public Property GlobalIspis_NaslovDokumenta As String
        Set(value As String)
            _GlobalIspis_NaslovDokumenta = value
            NotifyPropertyChanged("GlobalIspis_NaslovDokumenta")
            ' Without this line, text bound to the colon variant would not refresh when the title
            ' text changes, since that variant's setter raises nothing.
            NotifyPropertyChanged("GlobalIspis_NaslovDokumenta_Dvotocka")
        End Set
        Get
            Return _GlobalIspis_NaslovDokumenta
        End Get
    End Property

    ''' <summary>
    ''' Assigning to this property has no effect. The displayed value comes entirely from
    ''' _GlobalIspis_NaslovDokumenta.
    ''' </summary>
    Public Property GlobalIspis_NaslovDokumenta_Dvotocka As String
        Set(value As String)
        End Set
        Get
            ' Example: "N" stored gives "N :".
            Return _GlobalIspis_NaslovDokumenta & " :"
        End Get
    End Property

    Public Property GlobalIspis_NazivBanke As String
        Set(value As String)
            _GlobalIspis_NazivBanke = value
            NotifyPropertyChanged("GlobalIspis_NazivBanke")
        End Set
        Get
            Return _GlobalIspis_NazivBanke
        End Get
    End Property

    Public Property GlobalIspis_NazivPartnera As String
        Set(value As String)
            _GlobalIspis_NazivPartnera = value
            NotifyPropertyChanged("GlobalIspis_NazivPartnera")
        End Set
        Get
            Return _GlobalIspis_NazivPartnera
        End Get
    End Property

    Public Property GlobalIspis_NazivTvrtke As String
        Set(value As String)
            _GlobalIspis_NazivTvrtke = value
            NotifyPropertyChanged("GlobalIspis_NazivTvrtke")
        End Set
        Get
            Return _GlobalIspis_NazivTvrtke
        End Get
    End Property

    Public Property GlobalIspis_Nista As String
        Set(value As String)
            _GlobalIspis_Nista = value
            NotifyPropertyChanged("GlobalIspis_Nista")
        End Set
        Get
            Return _GlobalIspis_Nista
        End Get
    End Property

    Public Property GlobalIspis_OdabirPartneraZaIspis As String
        Set(value As String)
            _GlobalIspis_OdabirPartneraZaIspis = value
            NotifyPropertyChanged("GlobalIspis_OdabirPartneraZaIspis")
        End Set
        Get
            Return _GlobalIspis_OdabirPartneraZaIspis
        End Get
    End Property

    Public Property GlobalIspis_OdabirSlikeLOGOTvrtke As String
        Set(value As String)
            _GlobalIspis_OdabirSlikeLOGOTvrtke = value
            NotifyPropertyChanged("GlobalIspis_OdabirSlikeLOGOTvrtke")
        End Set
        Get
            Return _GlobalIspis_OdabirSlikeLOGOTvrtke
        End Get
    End Property

    Public Property GlobalIspis_OdabirSlikePecataPotpisa As String
        Set(value As String)
            _GlobalIspis_OdabirSlikePecataPotpisa = value
            NotifyPropertyChanged("GlobalIspis_OdabirSlikePecataPotpisa")
        End Set
        Get
            Return _GlobalIspis_OdabirSlikePecataPotpisa
        End Get
    End Property

    Public Property GlobalIspis_OdgovornaOsoba As String
        Set(value As String)
            _GlobalIspis_OdgovornaOsoba = value
            NotifyPropertyChanged("GlobalIspis_OdgovornaOsoba")
        End Set
        Get
            Return _GlobalIspis_OdgovornaOsoba
        End Get
    End Property

    Public Property GlobalIspis_Opomene As String
        Set(value As String)
            _GlobalIspis_Opomene = value
            NotifyPropertyChanged("GlobalIspis_Opomene")
        End Set
        Get
            Return _GlobalIspis_Opomene
        End Get
    End Property

    Public Property GlobalIspis_Pisac As String
        Set(value As String)
            _GlobalIspis_Pisac = value
            NotifyPropertyChanged("GlobalIspis_Pisac")
        End Set
        Get
            Return _GlobalIspis_Pisac
        End Get
    End Property

    Public Property GlobalIspis_Podatci As String
        Set(value As String)
            _GlobalIspis_Podatci = value
            NotifyPropertyChanged("GlobalIspis_Podatci")
        End Set
        Get
            Return _GlobalIspis_Podatci
        End Get
    End Property

    Public Property GlobalIspis_Podglavlje As String
        Set(value As String)
            _GlobalIspis_Podglavlje = value
            NotifyPropertyChanged("GlobalIspis_Podglavlje")
        End Set
        Get
            Return _GlobalIspis_Podglavlje
        End Get
    End Property

    Public Property GlobalIspis_Pogled As String
        Set(value As String)
            _GlobalIspis_Pogled = value
            NotifyPropertyChanged("GlobalIspis_Pogled")
        End Set
        Get
            Return _GlobalIspis_Pogled
        End Get
    End Property

    Public Property GlobalIspis_PopisArtikala As String
        Set(value As String)
            _GlobalIspis_PopisArtikala = value
            NotifyPropertyChanged("GlobalIspis_PopisArtikala")
        End Set
        Get
            Return _GlobalIspis_PopisArtikala
        End Get
    End Property

    Public Property GlobalIspis_PostavkePisaca As String
        Set(value As String)
            _GlobalIspis_PostavkePisaca = value
            NotifyPropertyChanged("GlobalIspis_PostavkePisaca")
        End Set
        Get
            Return _GlobalIspis_PostavkePisaca
        End Get
    End Property

    Public Property GlobalIspis_PotpisDirektora As String
        Set(value As String)
            _GlobalIspis_PotpisDirektora = value
            NotifyPropertyChanged("GlobalIspis_PotpisDirektora")
        End Set
        Get
            Return _GlobalIspis_PotpisDirektora
        End Get
    End Property

    Public Property GlobalIspis_Pozicija As String
        Set(value As String)
            _GlobalIspis_Pozicija = value
            NotifyPropertyChanged("GlobalIspis_Pozicija")
        End Set
        Get
            Return _GlobalIspis_Pozicija
        End Get
    End Property

    Public Property GlobalIspis_PozicijaNaziva As String
        Set(value As String)
            _GlobalIspis_PozicijaNaziva = value
            NotifyPropertyChanged("GlobalIspis_PozicijaNaziva")
        End Set
        Get
            Return _GlobalIspis_PozicijaNaziva
        End Get
    End Property

    Public Property GlobalIspis_PozicijaSlikeCentar As String
        Set(value As String)
            _GlobalIspis_PozicijaSlikeCentar = value
            NotifyPropertyChanged("GlobalIspis_PozicijaSlikeCentar")
        End Set
        Get
            Return _GlobalIspis_PozicijaSlikeCentar
        End Get
    End Property

    Public Property GlobalIspis_PozicijaSlikeDesno As String
        Set(value As String)
            _GlobalIspis_PozicijaSlikeDesno = value
            NotifyPropertyChanged("GlobalIspis_PozicijaSlikeDesno")
        End Set
        Get
            Return _GlobalIspis_PozicijaSlikeDesno
        End Get
    End Property

    Public Property GlobalIspis_PozicijaSlikeLijevo As String
        Set(value As String)
            _GlobalIspis_PozicijaSlikeLijevo = value
            NotifyPropertyChanged("GlobalIspis_PozicijaSlikeLijevo")
        End Set
        Get
            Return _GlobalIspis_PozicijaSlikeLijevo
        End Get
    End Property

    Public Property GlobalIspis_PozicijaTekstaCentar As String
        Set(value As String)
            _GlobalIspis_PozicijaTekstaCentar = value
            NotifyPropertyChanged("GlobalIspis_PozicijaTekstaCentar")
        End Set
        Get
            Return _GlobalIspis_PozicijaTekstaCentar
        End Get
    End Property

    Public Property GlobalIspis_PozicijaTekstaDesno As String
        Set(value As String)
            _GlobalIspis_PozicijaTekstaDesno = value
            NotifyPropertyChanged("GlobalIspis_PozicijaTekstaDesno")
        End Set
        Get
            Return _GlobalIspis_PozicijaTekstaDesno
        End Get
    End Property

    Public Property GlobalIspis_PozicijaTekstaLijevo As String
        Set(value As String)
            _GlobalIspis_PozicijaTekstaLijevo = value
            NotifyPropertyChanged("GlobalIspis_PozicijaTekstaLijevo")
        End Set
        Get
            Return _GlobalIspis_PozicijaTekstaLijevo
        End Get
    End Property

    Public Property GlobalIspis_PredlozakRacuna As String
        Set(value As String)
            _GlobalIspis_PredlozakRacuna = value
            NotifyPropertyChanged("GlobalIspis_PredlozakRacuna")
        End Set
        Get
            Return _GlobalIspis_PredlozakRacuna
        End Get
    End Property

    Public Property GlobalIspis_PregledDnevnihUtrzaka As String
        Set(value As String)
            _GlobalIspis_PregledDnevnihUtrzaka = value
            NotifyPropertyChanged("GlobalIspis_PregledDnevnihUtrzaka")
        End Set
        Get
            Return _GlobalIspis_PregledDnevnihUtrzaka
        End Get
    End Property

    Public Property GlobalIspis_PrilagodiVelicinuSlike As String
        Set(value As String)
            _GlobalIspis_PrilagodiVelicinuSlike = value
            NotifyPropertyChanged("GlobalIspis_PrilagodiVelicinuSlike")
        End Set
        Get
            Return _GlobalIspis_PrilagodiVelicinuSlike
        End Get
    End Property

    Public Property GlobalIspis_R1 As String
        Set(value As String)
            _GlobalIspis_R1 = value
            NotifyPropertyChanged("GlobalIspis_R1")
        End Set
        Get
            Return _GlobalIspis_R1
        End Get
    End Property

    Public Property GlobalIspis_R2 As String
        Set(value As String)
            _GlobalIspis_R2 = value
            NotifyPropertyChanged("GlobalIspis_R2")
        End Set
        Get
            Return _GlobalIspis_R2
        End Get
    End Property

    Public Property GlobalIspis_Razmak As String
        Set(value As String)
            _GlobalIspis_Razmak = value
            NotifyPropertyChanged("GlobalIspis_Razmak")
        End Set
        Get
            Return _GlobalIspis_Razmak
        End Get
    End Property

    ''' <summary>
    ''' Although the name ends in CM, the value is held as text. Nothing here converts it to or from
    ''' a number.
    ''' </summary>
    Public Property GlobalIspis_RazmakOdZaglavljaDoNazivaPrimateljaCM As String
        Set(value As String)
            _GlobalIspis_RazmakOdZaglavljaDoNazivaPrimateljaCM = value
            NotifyPropertyChanged("GlobalIspis_RazmakOdZaglavljaDoNazivaPrimateljaCM")
        End Set
        Get
            Return _GlobalIspis_RazmakOdZaglavljaDoNazivaPrimateljaCM
        End Get
    End Property

    Public Property GlobalIspis_RazmakOkoNaslovaCM As String
        Set(value As String)
            _GlobalIspis_RazmakOkoNaslovaCM = value
            NotifyPropertyChanged("GlobalIspis_RazmakOkoNaslovaCM")
        End Set
        Get
            Return _GlobalIspis_RazmakOkoNaslovaCM
        End Get
    End Property

    Public Property GlobalIspis_RazmakOkoRedaka As String
        Set(value As String)
            _GlobalIspis_RazmakOkoRedaka = value
            NotifyPropertyChanged("GlobalIspis_RazmakOkoRedaka")
        End Set
        Get
            Return _GlobalIspis_RazmakOkoRedaka
        End Get
    End Property

    Public Property GlobalIspis_RazmakTabliceIITekstaNakonPodataka As String
        Set(value As String)
            _GlobalIspis_RazmakTabliceIITekstaNakonPodataka = value
            NotifyPropertyChanged("GlobalIspis_RazmakTabliceIITekstaNakonPodataka")
        End Set
        Get
            Return _GlobalIspis_RazmakTabliceIITekstaNakonPodataka
        End Get
    End Property

    ''' <summary>
    ''' Stored verbatim. The setter does no trimming, so leading or trailing spaces in the assigned
    ''' text come back unchanged from the getter.
    ''' </summary>
    Public Property GlobalIspis_Rbr As String
        Set(value As String)
            _GlobalIspis_Rbr = value
            NotifyPropertyChanged("GlobalIspis_Rbr")
        End Set
        Get
            Return _GlobalIspis_Rbr
        End Get
    End Property

    Public Property GlobalIspis_RobuPreuzeoPredao As String
        Set(value As String)
            _GlobalIspis_RobuPreuzeoPredao = value
            NotifyPropertyChanged("GlobalIspis_RobuPreuzeoPredao")
        End Set
        Get
            Return _GlobalIspis_RobuPreuzeoPredao
        End Get
    End Property

    Public Property GlobalIspis_Rubovi As String
        Set(value As String)
            _GlobalIspis_Rubovi = value
            NotifyPropertyChanged("GlobalIspis_Rubovi")
        End Set
        Get
            Return _GlobalIspis_Rubovi
        End Get
    End Property

    ''' <summary>
    ''' Base for GlobalIspis_Sirina_PX, which appends a fixed unit label to this field.
    ''' </summary>
    Public Property GlobalIspis_Sirina As String
        Set(value As String)
            _GlobalIspis_Sirina = value
            NotifyPropertyChanged("GlobalIspis_Sirina")
            ' Raised after the base name so that bindings to the unit-labelled text refresh. The
            ' PX property's own setter cannot raise it.
            NotifyPropertyChanged("GlobalIspis_Sirina_PX")
        End Set
        Get
            Return _GlobalIspis_Sirina
        End Get
    End Property

    ''' <summary>
    ''' Derived from _GlobalIspis_Sirina. Values written to this setter are discarded.
    ''' </summary>
    Public Property GlobalIspis_Sirina_PX As String
        Set(value As String)
        End Set
        Get
            ' Example: "W" stored gives "W (px)". The suffix starts with a space, so an empty base
            ' gives " (px)".
            Return _GlobalIspis_Sirina & " (px)"
        End Get
    End Property

    Public Property GlobalIspis_SjedisteIspredDatumaDokumenta As String
        Set(value As String)
            _GlobalIspis_SjedisteIspredDatumaDokumenta = value
            NotifyPropertyChanged("GlobalIspis_SjedisteIspredDatumaDokumenta")
        End Set
        Get
            Return _GlobalIspis_SjedisteIspredDatumaDokumenta
        End Get
    End Property

    ''' <summary>
    ''' Plain store-then-notify property with no computed companion. Its setter raises only
    ''' GlobalIspis_SlikaPecataPotpisa.
    ''' </summary>
    Public Property GlobalIspis_SlikaPecataPotpisa As String
        Set(value As String)
            _GlobalIspis_SlikaPecataPotpisa = value
            NotifyPropertyChanged("GlobalIspis_SlikaPecataPotpisa")
        End Set
        Get
            Return _GlobalIspis_SlikaPecataPotpisa
        End Get
    End Property

End Class

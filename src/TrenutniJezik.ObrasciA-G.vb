Imports Tipovi.Numera
Imports Tipovi.Suma
Imports Tipovi.Zbrojke

Partial Public Class TrenutniJezik
    Implements System.ComponentModel.INotifyPropertyChanged, System.IDisposable

#Region "Ostalo u ISpis"
    ''' <summary>
    ''' Holds one piece of interface text for the language currently loaded. Like the other string
    ''' properties in this class, it reads a private field, and its setter writes that field and
    ''' then passes the property's own name to NotifyPropertyChanged.
    ''' </summary>
    Public Property GlobalIspis_SpremiKao As String
        Get
            ' Returns exactly what the setter last stored, with no default or trimming, so Nothing
            ' or an empty string reaches bound controls unchanged.
            Return _GlobalIspis_SpremiKao
        End Get
        Set(value As String)
            ' Every assignment raises the notification, even when the new value equals the old
            ' one, so bound screens refresh each time a language is loaded.
            _GlobalIspis_SpremiKao = value
            ' The literal must be exactly the property name, because binding matches the
            ' notification by this string and the compiler does not check it.
            NotifyPropertyChanged("GlobalIspis_SpremiKao")
        End Set
    End Property

    ''' <summary>
    ''' The capital S in GlobalISpis differs from the neighbouring GlobalIspis names, and bindings
    ''' and the literal below refer to it as spelled here.
    ''' </summary>
    Public Property GlobalISpis_SpremiPredlozak As String
        Get
            ' The backing field repeats the capital S of the property, so a text search for
            ' "GlobalIspis_" will find neither this field nor this property.
            Return _GlobalISpis_SpremiPredlozak
        End Get
        Set(value As String)
            ' The field is written before the notification, so a handler that reads the property
            ' while handling the change already gets the new text.
            _GlobalISpis_SpremiPredlozak = value
            ' Keep this literal identical to the property name above, capital S included.
            NotifyPropertyChanged("GlobalISpis_SpremiPredlozak")
        End Set
    End Property

    ''' <summary>
    ''' The setter does no validation, so any string is stored as given, including Nothing or an
    ''' empty string.
    ''' </summary>
    Public Property GlobalIspis_SpremiUDatoteku As String
        Get
            ' The getter only reads the field, so reading this property never raises a
            ' notification or changes any other property.
            Return _GlobalIspis_SpremiUDatoteku
        End Get
        Set(value As String)
            ' Storing first matters here: if the notification ran before this assignment,
            ' listeners reacting to it would read the previous language's text.
            _GlobalIspis_SpremiUDatoteku = value
            ' Only this one name is announced. This is unlike GlobalIspis_Stranica, whose setter
            ' also announces a colon form built from its field.
            NotifyPropertyChanged("GlobalIspis_SpremiUDatoteku")
        End Set
    End Property

    ''' <summary>
    ''' Base text of a pair. GlobalIspis_Stranica_Dvotocka reads this property's field directly, and
    ''' this setter is what announces a change for both names.
    ''' </summary>
    Public Property GlobalIspis_Stranica As String
        Get
            ' Returns the plain text without the " :" suffix; the suffixed form is a separate
            ' property, so bind to whichever form the screen needs.
            Return _GlobalIspis_Stranica
        End Get
        Set(value As String)
            ' Because the field is assigned before either notification, a listener that reads the
            ' colon form in response already sees the new value; for example, "Seite" then yields
            ' "Seite :".
            _GlobalIspis_Stranica = value
            ' The base text is announced first, then the colon form, which has no field of its own
            ' and is only announced from here.
            NotifyPropertyChanged("GlobalIspis_Stranica")
            ' Without this line a screen bound to GlobalIspis_Stranica_Dvotocka would keep showing
            ' the old text after a language change.
            NotifyPropertyChanged("GlobalIspis_Stranica_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Derived read-only text that always follows GlobalIspis_Stranica with a space and a colon
    ''' appended. For example, if the base text is "Page", this returns "Page :". If the base text
    ''' is Nothing, VB's &amp; treats it as an empty string and the result is " :".
    ''' </summary>
    Public Property GlobalIspis_Stranica_Dvotocka() As String

        Get
            ' The space before the colon is part of the returned text, so layouts sized to it will
            ' shift if it is removed.
            Return _GlobalIspis_Stranica & " :"
        End Get

        Set(value As String)

        End Set

    End Property

    ''' <summary>
    ''' Plain text with no derived colon form, so its setter announces only its own name.
    ''' </summary>
    Public Property GlobalIspis_SviPartneri As String
        Get
            ' Returns the stored field as is; no concatenation happens here, unlike the _Dvotocka
            ' properties.
            Return _GlobalIspis_SviPartneri
        End Get
        Set(value As String)
            ' The new text replaces the old one outright; nothing is merged or compared before the
            ' notification below.
            _GlobalIspis_SviPartneri = value
            NotifyPropertyChanged("GlobalIspis_SviPartneri")
        End Set
    End Property


#End Region
    ''' <summary>
    ''' #Region only groups lines in the editor, so this property sitting below "Ostalo u ISpis"
    ''' changes nothing about how it compiles or binds.
    ''' </summary>
    Public Property GlobalIspis_TablicaKolone As String
        Get
            ' Getter for column text used in printing; it returns the field unchanged.
            Return _GlobalIspis_TablicaKolone
        End Get
        Set(value As String)
            ' Stored before notifying, in the same order used by every setter in this class, so
            ' listeners see a consistent value.
            _GlobalIspis_TablicaKolone = value
            NotifyPropertyChanged("GlobalIspis_TablicaKolone")
        End Set
    End Property

    ''' <summary>
    ''' Independent of GlobalIspis_TablicaKolone; each has its own field and its own notification,
    ''' so changing one does not refresh controls bound to the other.
    ''' </summary>
    Public Property GlobalIspis_TablicaRubovi As String
        Get
            Return _GlobalIspis_TablicaRubovi
        End Get
        Set(value As String)
            ' Plain assignment of the field; repeated assignments of the same text still reach the
            ' notification below.
            _GlobalIspis_TablicaRubovi = value
            NotifyPropertyChanged("GlobalIspis_TablicaRubovi")
        End Set
    End Property

    ''' <summary>
    ''' Text shown before the document date; its setter announces only this name and has no colon
    ''' companion.
    ''' </summary>
    Public Property GlobalIspis_TekstIspredDatumaDokumenta As String
        Get
            Return _GlobalIspis_TekstIspredDatumaDokumenta
        End Get
        Set(value As String)
            ' The field holds whatever string arrives, so placing a separator around the date is
            ' left to the text itself or to whoever formats it.
            _GlobalIspis_TekstIspredDatumaDokumenta = value
            NotifyPropertyChanged("GlobalIspis_TekstIspredDatumaDokumenta")
        End Set
    End Property

    ''' <summary>
    ''' Base of the second colon pair: GlobalIspis_TekstNakonPopisaArtikala_Dvotocka builds its
    ''' result from this property's field, and this setter announces both names.
    ''' </summary>
    Public Property GlobalIspis_TekstNakonPopisaArtikala As String
        Get
            ' Returns the text without the " :" suffix.
            Return _GlobalIspis_TekstNakonPopisaArtikala
        End Get
        Set(value As String)
            _GlobalIspis_TekstNakonPopisaArtikala = value
            ' The plain text is announced before its colon form, and the colon form relies on this
            ' second notification.
            NotifyPropertyChanged("GlobalIspis_TekstNakonPopisaArtikala")
            ' This is the only place where GlobalIspis_TekstNakonPopisaArtikala_Dvotocka is
            ' announced, so renaming either property means updating this literal.
            NotifyPropertyChanged("GlobalIspis_TekstNakonPopisaArtikala_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Derived text that always follows GlobalIspis_TekstNakonPopisaArtikala with " :" appended.
    ''' For example, "Total" gives "Total :", and Nothing gives " :".
    ''' </summary>
    Public Property GlobalIspis_TekstNakonPopisaArtikala_Dvotocka() As String

        Get
            ' Computed on every read rather than stored, so the result follows the field even when
            ' the field is assigned without going through the setter. "Total" read twice gives
            ' "Total :" both times.
            Return _GlobalIspis_TekstNakonPopisaArtikala & " :"
        End Get

        Set(value As String)

        End Set

    End Property

    ''' <summary>
    ''' Holds one combined text for columns and other labels; the setter stores it whole, and any
    ''' splitting of it happens elsewhere, not in this class part.
    ''' </summary>
    Public Property GlobalIspis_TekstoviKolonaIOstalo As String
        Get
            Return _GlobalIspis_TekstoviKolonaIOstalo
        End Get
        Set(value As String)
            ' Assigned before notifying, so listeners read the new text.
            _GlobalIspis_TekstoviKolonaIOstalo = value
            NotifyPropertyChanged("GlobalIspis_TekstoviKolonaIOstalo")
        End Set
    End Property

    ''' <summary>
    ''' Text placed after the debt listing. It is separate from
    ''' GlobalIspis_TekstPrijePopisaDugovanja, so each must be set on its own when a language loads.
    ''' </summary>
    Public Property GlobalIspis_TekstPoslijePopisaDugovanja As String
        Get
            Return _GlobalIspis_TekstPoslijePopisaDugovanja
        End Get
        Set(value As String)
            _GlobalIspis_TekstPoslijePopisaDugovanja = value
            NotifyPropertyChanged("GlobalIspis_TekstPoslijePopisaDugovanja")
        End Set
    End Property

    ''' <summary>
    ''' Base of the third colon pair. GlobalIspis_TekstPrijePopisaArtikala_Dvotocka concatenates
    ''' onto this property's field, and this setter announces both names.
    ''' </summary>
    Public Property GlobalIspis_TekstPrijePopisaArtikala As String
        Get
            ' Returns the plain text; bind to the _Dvotocka property when a trailing " :" is
            ' wanted.
            Return _GlobalIspis_TekstPrijePopisaArtikala
        End Get
        Set(value As String)
            _GlobalIspis_TekstPrijePopisaArtikala = value
            ' The base text is announced first, then the derived colon form below.
            NotifyPropertyChanged("GlobalIspis_TekstPrijePopisaArtikala")
            ' The colon form has no field of its own, so without this notification it would stay
            ' stale on bound screens.
            NotifyPropertyChanged("GlobalIspis_TekstPrijePopisaArtikala_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Derived text that always follows GlobalIspis_TekstPrijePopisaArtikala with " :" appended.
    ''' For example, "Items" gives "Items :", and Nothing gives " :".
    ''' </summary>
    Public Property GlobalIspis_TekstPrijePopisaArtikala_Dvotocka() As String

        Get
            ' Built fresh on each read from the field, with the same " :" suffix as the other
            ' colon forms. If the field is "", the result is " :".
            Return _GlobalIspis_TekstPrijePopisaArtikala & " :"
        End Get

        Set(value As String)

        End Set

    End Property

    ''' <summary>
    ''' Counterpart of GlobalIspis_TekstPoslijePopisaDugovanja, with its own field and notification.
    ''' </summary>
    Public Property GlobalIspis_TekstPrijePopisaDugovanja As String
        Get
            Return _GlobalIspis_TekstPrijePopisaDugovanja
        End Get
        Set(value As String)
            _GlobalIspis_TekstPrijePopisaDugovanja = value
            NotifyPropertyChanged("GlobalIspis_TekstPrijePopisaDugovanja")
        End Set
    End Property

    ''' <summary>
    ''' Single text with no derived form; the setter stores it and announces this name only.
    ''' </summary>
    Public Property GlobalIspis_TemeljniKapital As String
        Get
            Return _GlobalIspis_TemeljniKapital
        End Get
        Set(value As String)
            _GlobalIspis_TemeljniKapital = value
            NotifyPropertyChanged("GlobalIspis_TemeljniKapital")
        End Set
    End Property

    ''' <summary>
    ''' Text for loading from a file. It is distinct from the three UcitajIzPredloska* properties
    ''' below, which each keep their own field.
    ''' </summary>
    Public Property GlobalIspis_UcitajIzDatoteke As String
        Get
            Return _GlobalIspis_UcitajIzDatoteke
        End Get
        Set(value As String)
            _GlobalIspis_UcitajIzDatoteke = value
            NotifyPropertyChanged("GlobalIspis_UcitajIzDatoteke")
        End Set
    End Property

    ''' <summary>
    ''' Text for a line above the footer; it follows the plain store-then-notify pattern.
    ''' </summary>
    Public Property GlobalIspis_LinijaIznadFootera As String
        Get
            Return _GlobalIspis_LinijaIznadFootera
        End Get
        Set(value As String)
            _GlobalIspis_LinijaIznadFootera = value
            NotifyPropertyChanged("GlobalIspis_LinijaIznadFootera")
        End Set
    End Property

    ''' <summary>
    ''' The three UcitajIzPredloska* properties (Otpremnice, Ponude, Racuna) each have their own
    ''' field and notification, so setting one does not refresh controls bound to the others.
    ''' </summary>
    Public Property GlobalIspis_UcitajIzPredloskaOtpremnice As String
        Get
            Return _GlobalIspis_UcitajIzPredloskaOtpremnice
        End Get
        Set(value As String)
            _GlobalIspis_UcitajIzPredloskaOtpremnice = value
            NotifyPropertyChanged("GlobalIspis_UcitajIzPredloskaOtpremnice")
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the delivery-note template text above; only the names differ.
    ''' </summary>
    Public Property GlobalIspis_UcitajIzPredloskaPonude As String
        Get
            Return _GlobalIspis_UcitajIzPredloskaPonude
        End Get
        Set(value As String)
            _GlobalIspis_UcitajIzPredloskaPonude = value
            NotifyPropertyChanged("GlobalIspis_UcitajIzPredloskaPonude")
        End Set
    End Property

    ''' <summary>
    ''' The last of the three template-loading texts; its literal below must match
    ''' "GlobalIspis_UcitajIzPredloskaRacuna" exactly.
    ''' </summary>
    Public Property GlobalIspis_UcitajIzPredloskaRacuna As String
        Get
            Return _GlobalIspis_UcitajIzPredloskaRacuna
        End Get
        Set(value As String)
            _GlobalIspis_UcitajIzPredloskaRacuna = value
            NotifyPropertyChanged("GlobalIspis_UcitajIzPredloskaRacuna")
        End Set
    End Property

    ''' <summary>
    ''' A general template-loading text, separate from the document-specific UcitajIzPredloska*
    ''' entries above.
    ''' </summary>
    Public Property GlobalIspis_UcitajPredlozak As String
        Get
            Return _GlobalIspis_UcitajPredlozak
        End Get
        Set(value As String)
            _GlobalIspis_UcitajPredlozak = value
            NotifyPropertyChanged("GlobalIspis_UcitajPredlozak")
        End Set
    End Property

    ''' <summary>
    ''' Holds only a caption string. Nothing in this property applies bold formatting; it just
    ''' stores and announces the text.
    ''' </summary>
    Public Property GlobalIspis_UkupniIznosiMasnoBold As String
        Get
            Return _GlobalIspis_UkupniIznosiMasnoBold
        End Get
        Set(value As String)
            _GlobalIspis_UkupniIznosiMasnoBold = value
            NotifyPropertyChanged("GlobalIspis_UkupniIznosiMasnoBold")
        End Set
    End Property

    ''' <summary>
    ''' Caption text only. The property is a String, so it stores no numeric height value.
    ''' </summary>
    Public Property GlobalIspis_Visina As String
        Get
            Return _GlobalIspis_Visina
        End Get
        Set(value As String)
            _GlobalIspis_Visina = value
            NotifyPropertyChanged("GlobalIspis_Visina")
        End Set
    End Property

    ''' <summary>
    ''' Caption text stored and announced like its neighbours.
    ''' </summary>
    Public Property GlobalIspis_Vrh As String
        Get
            Return _GlobalIspis_Vrh
        End Get
        Set(value As String)
            _GlobalIspis_Vrh = value
            NotifyPropertyChanged("GlobalIspis_Vrh")
        End Set
    End Property

    ''' <summary>
    ''' Separate from GlobalIspis_ZaglavljeDokumenta. The two share a prefix, so when copying a
    ''' setter, take care that each literal names its own property.
    ''' </summary>
    Public Property GlobalIspis_Zaglavlje As String
        Get
            Return _GlobalIspis_Zaglavlje
        End Get
        Set(value As String)
            _GlobalIspis_Zaglavlje = value
            NotifyPropertyChanged("GlobalIspis_Zaglavlje")
        End Set
    End Property

    ''' <summary>
    ''' Has its own field; setting GlobalIspis_Zaglavlje does not update this value, and the reverse
    ''' holds too.
    ''' </summary>
    Public Property GlobalIspis_ZaglavljeDokumenta As String
        Get
            Return _GlobalIspis_ZaglavljeDokumenta
        End Get
        Set(value As String)
            _GlobalIspis_ZaglavljeDokumenta = value
            NotifyPropertyChanged("GlobalIspis_ZaglavljeDokumenta")
        End Set
    End Property



    ''' <summary>
    ''' First of the GlobalOdabir_ texts. Each of the four below has its own field, so the retail
    ''' (Maloprodaja) variants are set separately from the plain ones.
    ''' </summary>
    Public Property GlobalOdabir_IzlazniRacun As String
        Get
            Return _GlobalOdabir_IzlazniRacun
        End Get
        Set(value As String)
            _GlobalOdabir_IzlazniRacun = value
            NotifyPropertyChanged("GlobalOdabir_IzlazniRacun")
        End Set
    End Property

    ''' <summary>
    ''' Retail counterpart of GlobalOdabir_IzlazniRacun, stored and announced independently.
    ''' </summary>
    Public Property GlobalOdabir_IzlazniRacunMaloprodaja As String
        Get
            Return _GlobalOdabir_IzlazniRacunMaloprodaja
        End Get
        Set(value As String)
            _GlobalOdabir_IzlazniRacunMaloprodaja = value
            NotifyPropertyChanged("GlobalOdabir_IzlazniRacunMaloprodaja")
        End Set
    End Property

    ''' <summary>
    ''' Stored and announced on its own; a change here does not touch
    ''' GlobalOdabir_OtpremniceMaloprodaja.
    ''' </summary>
    Public Property GlobalOdabir_Otpremnice As String
        Get
            Return _GlobalOdabir_Otpremnice
        End Get
        Set(value As String)
            _GlobalOdabir_Otpremnice = value
            NotifyPropertyChanged("GlobalOdabir_Otpremnice")
        End Set
    End Property

    ''' <summary>
    ''' Retail counterpart of GlobalOdabir_Otpremnice, with its own notification literal.
    ''' </summary>
    Public Property GlobalOdabir_OtpremniceMaloprodaja As String
        Get
            Return _GlobalOdabir_OtpremniceMaloprodaja
        End Get
        Set(value As String)
            _GlobalOdabir_OtpremniceMaloprodaja = value
            NotifyPropertyChanged("GlobalOdabir_OtpremniceMaloprodaja")
        End Set
    End Property

    ''' <summary>
    ''' Holds caption text, not a count; the String type means no parsing or range check happens
    ''' here.
    ''' </summary>
    Public Property GlobalUnos_BrojDodatnoOpcija As String
        Get
            Return _GlobalUnos_BrojDodatnoOpcija
        End Get
        Set(value As String)
            _GlobalUnos_BrojDodatnoOpcija = value
            NotifyPropertyChanged("GlobalUnos_BrojDodatnoOpcija")
        End Set
    End Property

    ''' <summary>
    ''' Plain caption that is stored and then announced.
    ''' </summary>
    Public Property GlobalUnos_DodajNaPopis As String
        Get
            Return _GlobalUnos_DodajNaPopis
        End Get
        Set(value As String)
            _GlobalUnos_DodajNaPopis = value
            NotifyPropertyChanged("GlobalUnos_DodajNaPopis")
        End Set
    End Property

    ''' <summary>
    ''' Plain caption that is stored and then announced.
    ''' </summary>
    Public Property GlobalUnos_NoviArtikal As String
        Get
            Return _GlobalUnos_NoviArtikal
        End Get
        Set(value As String)
            _GlobalUnos_NoviArtikal = value
            NotifyPropertyChanged("GlobalUnos_NoviArtikal")
        End Set
    End Property


    ''' <summary>
    ''' Message text for grid data errors; this class only holds and announces it.
    ''' </summary>
    Public Property GridArtikliDataError As String
        Get
            Return _GridArtikliDataError
        End Get
        Set(value As String)
            _GridArtikliDataError = value
            NotifyPropertyChanged("GridArtikliDataError")
        End Set
    End Property

    ''' <summary>
    ''' Separate from GridArtikliKolicinaNula1 below. The two names differ only by the trailing 1,
    ''' so the right one must be chosen when binding or setting.
    ''' </summary>
    Public Property GridArtikliKolicinaNula As String
        Get
            Return _GridArtikliKolicinaNula
        End Get
        Set(value As String)
            _GridArtikliKolicinaNula = value
            NotifyPropertyChanged("GridArtikliKolicinaNula")
        End Set
    End Property

    ''' <summary>
    ''' Has its own field, _GridArtikliKolicinaNula1, so it can hold a different message from
    ''' GridArtikliKolicinaNula.
    ''' </summary>
    Public Property GridArtikliKolicinaNula1 As String
        Get
            Return _GridArtikliKolicinaNula1
        End Get
        Set(value As String)
            _GridArtikliKolicinaNula1 = value
            ' The literal carries the trailing 1 of the property name and must keep it.
            NotifyPropertyChanged("GridArtikliKolicinaNula1")
        End Set
    End Property

    ''' <summary>
    ''' Text for a required-value message, stored and announced like the other grid messages.
    ''' </summary>
    Public Property GridArtikliObavezanPodatak As String
        Get
            Return _GridArtikliObavezanPodatak
        End Get
        Set(value As String)
            _GridArtikliObavezanPodatak = value
            NotifyPropertyChanged("GridArtikliObavezanPodatak")
        End Set
    End Property

    ''' <summary>
    ''' Spelled with a capital T in ToolTip, unlike GridTooltip_AutoVisina and GridTooltip_Lock
    ''' below; the field and the literal follow this spelling.
    ''' </summary>
    Public Property GridToolTip_AutoSirina As String
        Get
            Return _GridToolTip_AutoSirina
        End Get
        Set(value As String)
            _GridToolTip_AutoSirina = value
            NotifyPropertyChanged("GridToolTip_AutoSirina")
        End Set
    End Property

    Public Property GridTooltip_AutoVisina As String
        Get
            Return _GridTooltip_AutoVisina
        End Get
        Set(value As String)
            _GridTooltip_AutoVisina = value
            ' Keep the lower-case t here so the notification name matches the property.
            NotifyPropertyChanged("GridTooltip_AutoVisina")
        End Set
    End Property

    ''' <summary>
    ''' Uses the lower-case t spelling of GridTooltip_AutoVisina; the literal below repeats that
    ''' exact casing.
    ''' </summary>
    Public Property GridTooltip_Lock As String
        Get
            Return _GridTooltip_Lock
        End Get
        Set(value As String)
            _GridTooltip_Lock = value
            NotifyPropertyChanged("GridTooltip_Lock")
        End Set
    End Property


    ''' <summary>
    ''' First of the frmPocetna_ texts. Each has its own field and notification, so setting one does
    ''' not update the others.
    ''' </summary>
    Public Property frmPocetna_PrilagodiSucelje As String
        Get
            Return _frmPocetna_PrilagodiSucelje
        End Get
        Set(value As String)
            _frmPocetna_PrilagodiSucelje = value
            NotifyPropertyChanged("frmPocetna_PrilagodiSucelje")
        End Set
    End Property

    Public Property frmPocetna_Podatke As String
        Get
            Return _frmPocetna_Podatke
        End Get
        Set(value As String)
            _frmPocetna_Podatke = value
            NotifyPropertyChanged("frmPocetna_Podatke")
        End Set
    End Property

    ''' <summary>
    ''' Caption stored and then announced by its exact name.
    ''' </summary>
    Public Property frmPocetna_Ucitavam As String
        Get
            Return _frmPocetna_Ucitavam
        End Get
        Set(value As String)
            _frmPocetna_Ucitavam = value
            NotifyPropertyChanged("frmPocetna_Ucitavam")
        End Set
    End Property

    ''' <summary>
    ''' Caption stored and then announced by its exact name.
    ''' </summary>
    Public Property frmPocetna_ProvjeraLicence As String
        Get
            Return _frmPocetna_ProvjeraLicence
        End Get
        Set(value As String)
            _frmPocetna_ProvjeraLicence = value
            NotifyPropertyChanged("frmPocetna_ProvjeraLicence")
        End Set
    End Property

    ''' <summary>
    ''' The spelling "Provijera" is used the same way in the property, the field and the literal, so
    ''' renaming any one of them alone breaks the match.
    ''' </summary>
    Public Property frmPocetna_ProvijeraBaza As String
        Get
            Return _frmPocetna_ProvijeraBaza
        End Get
        Set(value As String)
            _frmPocetna_ProvijeraBaza = value
            NotifyPropertyChanged("frmPocetna_ProvijeraBaza")
        End Set
    End Property

    ''' <summary>
    ''' First of the frmArtikli_ texts; all follow the same store-then-notify pattern, each with its
    ''' own literal.
    ''' </summary>
    Public Property frmArtikli_Aktivan As String
        Get
            Return _frmArtikli_Aktivan
        End Get
        Set(value As String)
            _frmArtikli_Aktivan = value
            NotifyPropertyChanged("frmArtikli_Aktivan")
        End Set
    End Property

    ''' <summary>
    ''' The clm prefix is part of the property name and is repeated in the field and the literal.
    ''' </summary>
    Public Property frmArtikli_clmProdajniIznos As String
        Get
            Return _frmArtikli_clmProdajniIznos
        End Get
        Set(value As String)
            _frmArtikli_clmProdajniIznos = value
            NotifyPropertyChanged("frmArtikli_clmProdajniIznos")
        End Set
    End Property

    ''' <summary>
    ''' This text, frmArtikli_ProsjecnaNabavna and frmArtikli_ProsjecnaNabCijena are three separate
    ''' properties with separate fields; none of their setters notifies the others.
    ''' </summary>
    Public Property frmArtikli_clmProsjekNabCijena As String
        Get
            Return _frmArtikli_clmProsjekNabCijena
        End Get
        Set(value As String)
            _frmArtikli_clmProsjekNabCijena = value
            NotifyPropertyChanged("frmArtikli_clmProsjekNabCijena")
        End Set
    End Property

    Public Property frmArtikli_Naziv As String
        Get
            Return _frmArtikli_Naziv
        End Get
        Set(value As String)
            _frmArtikli_Naziv = value
            NotifyPropertyChanged("frmArtikli_Naziv")
        End Set
    End Property

    ''' <summary>
    ''' Separate from frmArtikli_clmProsjekNabCijena and frmArtikli_ProsjecnaNabCijena, even though
    ''' the names are similar.
    ''' </summary>
    Public Property frmArtikli_ProsjecnaNabavna As String
        Get
            Return _frmArtikli_ProsjecnaNabavna
        End Get
        Set(value As String)
            _frmArtikli_ProsjecnaNabavna = value
            NotifyPropertyChanged("frmArtikli_ProsjecnaNabavna")
        End Set
    End Property

    ''' <summary>
    ''' Stored and announced on its own.
    ''' </summary>
    Public Property frmArtikli_ProsjecnaProdajna As String
        Get
            Return _frmArtikli_ProsjecnaProdajna
        End Get
        Set(value As String)
            _frmArtikli_ProsjecnaProdajna = value
            NotifyPropertyChanged("frmArtikli_ProsjecnaProdajna")
        End Set
    End Property

    Public Property frmArtikli_NabavnaCijenaJe As String
        Get
            Return _frmArtikli_NabavnaCijenaJe
        End Get
        Set(value As String)
            _frmArtikli_NabavnaCijenaJe = value
            ' The notification names the public property, not the field, so changing the field's
            ' declaration has no effect on bindings.
            NotifyPropertyChanged("frmArtikli_NabavnaCijenaJe")
        End Set
    End Property

    ''' <summary>
    ''' Caption stored and announced by its exact name.
    ''' </summary>
    Public Property frmArtikli_CijenaJe As String
        Get
            Return _frmArtikli_CijenaJe
        End Get
        Set(value As String)
            _frmArtikli_CijenaJe = value
            NotifyPropertyChanged("frmArtikli_CijenaJe")
        End Set
    End Property

    Public Property frmArtikli_KolicinaJe As String
        Get
            Return _frmArtikli_KolicinaJe
        End Get
        Set(value As String)
            _frmArtikli_KolicinaJe = value
            NotifyPropertyChanged("frmArtikli_KolicinaJe")
        End Set
    End Property
    ''' <summary>
    ''' Paired in meaning with frmArtikli_NoviPorez, but the two are independent; each setter
    ''' announces only its own name.
    ''' </summary>
    Public Property frmArtikli_TrenutniPorez As String
        Get
            Return _frmArtikli_TrenutniPorez
        End Get
        Set(value As String)
            _frmArtikli_TrenutniPorez = value
            NotifyPropertyChanged("frmArtikli_TrenutniPorez")
        End Set
    End Property

    ''' <summary>
    ''' Independent of frmArtikli_TrenutniPorez; set both when a language loads.
    ''' </summary>
    Public Property frmArtikli_NoviPorez As String
        Get
            Return _frmArtikli_NoviPorez
        End Get
        Set(value As String)
            _frmArtikli_NoviPorez = value
            NotifyPropertyChanged("frmArtikli_NoviPorez")
        End Set
    End Property

    ''' <summary>
    ''' Caption text only; no tax calculation happens in this property.
    ''' </summary>
    Public Property frmArtikli_PromijeniPoreze As String
        Get
            Return _frmArtikli_PromijeniPoreze
        End Get
        Set(value As String)
            _frmArtikli_PromijeniPoreze = value
            NotifyPropertyChanged("frmArtikli_PromijeniPoreze")
        End Set
    End Property

    Public Property frmArtikli_PromjenaPorezneStope As String
        Get
            Return _frmArtikli_PromjenaPorezneStope
        End Get
        Set(value As String)
            _frmArtikli_PromjenaPorezneStope = value
            NotifyPropertyChanged("frmArtikli_PromjenaPorezneStope")
        End Set
    End Property

    ''' <summary>
    ''' Caption text, not an amount; it is stored and announced without formatting.
    ''' </summary>
    Public Property frmArtikli_PrikazNabavaIznos As String
        Get
            Return _frmArtikli_PrikazNabavaIznos
        End Get
        Set(value As String)
            _frmArtikli_PrikazNabavaIznos = value
            NotifyPropertyChanged("frmArtikli_PrikazNabavaIznos")
        End Set
    End Property

    Public Property frmArtikli_PrikazProdajaIznos As String
        Get
            Return _frmArtikli_PrikazProdajaIznos
        End Get
        Set(value As String)
            _frmArtikli_PrikazProdajaIznos = value
            NotifyPropertyChanged("frmArtikli_PrikazProdajaIznos")
        End Set
    End Property

    ''' <summary>
    ''' Caption text, not a computed value; nothing here sums stock.
    ''' </summary>
    Public Property frmArtikli_UkupnaVrijedSkladista As String
        Get
            Return _frmArtikli_UkupnaVrijedSkladista
        End Get
        Set(value As String)
            _frmArtikli_UkupnaVrijedSkladista = value
            NotifyPropertyChanged("frmArtikli_UkupnaVrijedSkladista")
        End Set
    End Property


    ''' <summary>
    ''' The third of the similarly named average purchase price texts; it has its own field,
    ''' _frmArtikli_ProsjecnaNabCijena.
    ''' </summary>
    Public Property frmArtikli_ProsjecnaNabCijena As String
        Get
            Return _frmArtikli_ProsjecnaNabCijena
        End Get
        Set(value As String)
            _frmArtikli_ProsjecnaNabCijena = value
            NotifyPropertyChanged("frmArtikli_ProsjecnaNabCijena")
        End Set
    End Property

    Public Property frmArtikli_DodatneOpcijePopisa As String
        Get
            Return _frmArtikli_DodatneOpcijePopisa
        End Get
        Set(value As String)
            _frmArtikli_DodatneOpcijePopisa = value
            NotifyPropertyChanged("frmArtikli_DodatneOpcijePopisa")
        End Set
    End Property

    Public Property frmArtikli_GrupaJe As String
        Get
            Return _frmArtikli_GrupaJe
        End Get
        Set(value As String)
            _frmArtikli_GrupaJe = value
            NotifyPropertyChanged("frmArtikli_GrupaJe")
        End Set
    End Property

    ''' <summary>
    ''' Caption text, independent of frmArtikli_ProdajnaVrijednost.
    ''' </summary>
    Public Property frmArtikli_NabavnaVrijednost As String
        Get
            Return _frmArtikli_NabavnaVrijednost
        End Get
        Set(value As String)
            _frmArtikli_NabavnaVrijednost = value
            NotifyPropertyChanged("frmArtikli_NabavnaVrijednost")
        End Set
    End Property

    Public Property frmArtikli_ProdajnaVrijednost As String
        Get
            Return _frmArtikli_ProdajnaVrijednost
        End Get
        Set(value As String)
            _frmArtikli_ProdajnaVrijednost = value
            NotifyPropertyChanged("frmArtikli_ProdajnaVrijednost")
        End Set
    End Property

    ''' <summary>
    ''' The tBtn prefix is kept in the property, the field and the literal; changing it in one place
    ''' alone breaks the match.
    ''' </summary>
    Public Property frmArtikli_tBtnAkcije As String
        Get
            Return _frmArtikli_tBtnAkcije
        End Get
        Set(value As String)
            _frmArtikli_tBtnAkcije = value
            NotifyPropertyChanged("frmArtikli_tBtnAkcije")
        End Set
    End Property

    Public Property frmArtikli_tBtnKarticePDF As String
        Get
            Return _frmArtikli_tBtnKarticePDF
        End Get
        Set(value As String)
            _frmArtikli_tBtnKarticePDF = value
            NotifyPropertyChanged("frmArtikli_tBtnKarticePDF")
        End Set
    End Property

    Public Property frmArtikli_tBtnKarticeWord As String
        Get
            Return _frmArtikli_tBtnKarticeWord
        End Get
        Set(value As String)
            _frmArtikli_tBtnKarticeWord = value
            NotifyPropertyChanged("frmArtikli_tBtnKarticeWord")
        End Set
    End Property

    Public Property frmArtikli_tBtnManipulacija As String
        Get
            Return _frmArtikli_tBtnManipulacija
        End Get
        Set(value As String)
            _frmArtikli_tBtnManipulacija = value
            NotifyPropertyChanged("frmArtikli_tBtnManipulacija")
        End Set
    End Property

    ''' <summary>
    ''' Spelled with a lower-case "tbtn", unlike the neighbouring "tBtn" names; the field and the
    ''' literal follow this casing.
    ''' </summary>
    Public Property frmArtikli_tbtnPopisPDF As String
        Get
            Return _frmArtikli_tbtnPopisPDF
        End Get
        Set(value As String)
            _frmArtikli_tbtnPopisPDF = value
            NotifyPropertyChanged("frmArtikli_tbtnPopisPDF")
        End Set
    End Property

    Public Property frmArtikli_tBtnPopisWord As String
        Get
            Return _frmArtikli_tBtnPopisWord
        End Get
        Set(value As String)
            _frmArtikli_tBtnPopisWord = value
            NotifyPropertyChanged("frmArtikli_tBtnPopisWord")
        End Set
    End Property

    Public Property frmArtikli_tLabArtikli As String
        Get
            Return _frmArtikli_tLabArtikli
        End Get
        Set(value As String)
            _frmArtikli_tLabArtikli = value
            NotifyPropertyChanged("frmArtikli_tLabArtikli")
        End Set
    End Property

    Public Property frmArtikli_tLabSkladiste As String
        Get
            Return _frmArtikli_tLabSkladiste
        End Get
        Set(value As String)
            _frmArtikli_tLabSkladiste = value
            NotifyPropertyChanged("frmArtikli_tLabSkladiste")
        End Set
    End Property

    Public Property frmArtikli_tMnBrisiOznacene As String
        Get
            Return _frmArtikli_tMnBrisiOznacene
        End Get
        Set(value As String)
            _frmArtikli_tMnBrisiOznacene = value
            NotifyPropertyChanged("frmArtikli_tMnBrisiOznacene")
        End Set
    End Property

    ''' <summary>
    ''' Spelled "Excell" with a double l here but "Excel" in frmArtikli_tMnPopisExcel below; each
    ''' literal repeats its own property's spelling.
    ''' </summary>
    Public Property frmArtikli_tMnKarticeExcell As String
        Get
            Return _frmArtikli_tMnKarticeExcell
        End Get
        Set(value As String)
            _frmArtikli_tMnKarticeExcell = value
            NotifyPropertyChanged("frmArtikli_tMnKarticeExcell")
        End Set
    End Property

    ''' <summary>
    ''' Single-l "Excel", differing from frmArtikli_tMnKarticeExcell above.
    ''' </summary>
    Public Property frmArtikli_tMnPopisExcel As String
        Get
            Return _frmArtikli_tMnPopisExcel
        End Get
        Set(value As String)
            _frmArtikli_tMnPopisExcel = value
            NotifyPropertyChanged("frmArtikli_tMnPopisExcel")
        End Set
    End Property

    Public Property frmArtikli_tMnPrebaciNaSkladiste As String
        Get
            Return _frmArtikli_tMnPrebaciNaSkladiste
        End Get
        Set(value As String)
            _frmArtikli_tMnPrebaciNaSkladiste = value
            NotifyPropertyChanged("frmArtikli_tMnPrebaciNaSkladiste")
        End Set
    End Property

    ''' <summary>
    ''' Link caption, independent of frmDostavnice_lnkUVeleprodaju.
    ''' </summary>
    Public Property frmDostavnice_lnkUMaloprodaju As String
        Get
            Return _frmDostavnice_lnkUMaloprodaju
        End Get
        Set(value As String)
            _frmDostavnice_lnkUMaloprodaju = value
            NotifyPropertyChanged("frmDostavnice_lnkUMaloprodaju")
        End Set
    End Property

    Public Property frmDostavnice_lnkUVeleprodaju As String
        Get
            Return _frmDostavnice_lnkUVeleprodaju
        End Get
        Set(value As String)
            _frmDostavnice_lnkUVeleprodaju = value
            NotifyPropertyChanged("frmDostavnice_lnkUVeleprodaju")
        End Set
    End Property

    ''' <summary>
    ''' First of the frmDostavniceDobavljaca_ texts, each with its own field and notification.
    ''' </summary>
    Public Property frmDostavniceDobavljaca_btnNova As String
        Get
            Return _frmDostavniceDobavljaca_btnNova
        End Get
        Set(value As String)
            _frmDostavniceDobavljaca_btnNova = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_btnNova")
        End Set
    End Property

    Public Property frmDostavniceDobavljaca_TabText As String
        Get
            Return _frmDostavniceDobavljaca_TabText
        End Get
        Set(value As String)
            _frmDostavniceDobavljaca_TabText = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_TabText")
        End Set
    End Property

    Public Property frmDostavniceDobavljaca_tBtnPrenesiU As String
        Get
            Return _frmDostavniceDobavljaca_tBtnPrenesiU
        End Get
        Set(value As String)
            _frmDostavniceDobavljaca_tBtnPrenesiU = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tBtnPrenesiU")
        End Set
    End Property

    Public Property frmDostavniceDobavljaca_tBtnSpremi As String
        Get
            Return _frmDostavniceDobavljaca_tBtnSpremi
        End Get
        Set(value As String)
            _frmDostavniceDobavljaca_tBtnSpremi = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tBtnSpremi")
        End Set
    End Property

    ''' <summary>
    ''' Uses a capital N in "tMN", unlike the "tMn" of the two properties after it; the literal
    ''' keeps this casing.
    ''' </summary>
    Public Property frmDostavniceDobavljaca_tMNPrenosIzlazniRacun As String
        Get
            Return _frmDostavniceDobavljaca_tMNPrenosIzlazniRacun
        End Get
        Set(value As String)
            _frmDostavniceDobavljaca_tMNPrenosIzlazniRacun = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tMNPrenosIzlazniRacun")
        End Set
    End Property

    Public Property frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu As String
        Get
            Return _frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu
        End Get
        Set(value As String)
            _frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu")
        End Set
    End Property

    Public Property frmDostavniceDobavljaca_tMnPrenosPonuda As String
        Get
            Return _frmDostavniceDobavljaca_tMnPrenosPonuda
        End Get
        Set(value As String)
            _frmDostavniceDobavljaca_tMnPrenosPonuda = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tMnPrenosPonuda")
        End Set
    End Property

    ''' <summary>
    ''' Also spelled "tMN" with a capital N, matching frmDostavniceDobavljaca_tMNPrenosIzlazniRacun
    ''' rather than the "tMn" names between them.
    ''' </summary>
    Public Property frmDostavniceDobavljaca_tMNPrenosUlazniRacun As String
        Get
            Return _frmDostavniceDobavljaca_tMNPrenosUlazniRacun
        End Get
        Set(value As String)
            _frmDostavniceDobavljaca_tMNPrenosUlazniRacun = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tMNPrenosUlazniRacun")
        End Set
    End Property

    ''' <summary>
    ''' First of the frmFakture_ texts, stored and announced like the rest.
    ''' </summary>
    Public Property frmFakture_btnSpremi As String
        Get
            Return _frmFakture_btnSpremi
        End Get
        Set(value As String)
            _frmFakture_btnSpremi = value
            NotifyPropertyChanged("frmFakture_btnSpremi")
        End Set
    End Property

    Public Property frmFakture_TabText As String
        Get
            Return _frmFakture_TabText
        End Get
        Set(value As String)
            _frmFakture_TabText = value
            NotifyPropertyChanged("frmFakture_TabText")
        End Set
    End Property

    Public Property frmFakture_tBtnNovi As String
        Get
            Return _frmFakture_tBtnNovi
        End Get
        Set(value As String)
            _frmFakture_tBtnNovi = value
            NotifyPropertyChanged("frmFakture_tBtnNovi")
        End Set
    End Property

    Public Property frmFakture_tMnInozemni As String
        Get
            Return _frmFakture_tMnInozemni
        End Get
        Set(value As String)
            _frmFakture_tMnInozemni = value
            NotifyPropertyChanged("frmFakture_tMnInozemni")
        End Set
    End Property

    ''' <summary>
    ''' Separate from frmFakture_tMnInozemni; the "Like" suffix makes it a different property with
    ''' its own field.
    ''' </summary>
    Public Property frmFakture_tMnInozemniLike As String
        Get
            Return _frmFakture_tMnInozemniLike
        End Get
        Set(value As String)
            _frmFakture_tMnInozemniLike = value
            NotifyPropertyChanged("frmFakture_tMnInozemniLike")
        End Set
    End Property

    Public Property frmFakture_tMnPovratnicaOznaceni As String
        Get
            Return _frmFakture_tMnPovratnicaOznaceni
        End Get
        Set(value As String)
            _frmFakture_tMnPovratnicaOznaceni = value
            NotifyPropertyChanged("frmFakture_tMnPovratnicaOznaceni")
        End Set
    End Property

    ''' <summary>
    ''' A long name that is repeated in full in the field and the literal, so all three must stay
    ''' identical.
    ''' </summary>
    Public Property frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna As String
        Get
            Return _frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna
        End Get
        Set(value As String)
            _frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna = value
            NotifyPropertyChanged("frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna")
        End Set
    End Property

    ''' <summary>
    ''' Singular form. frmGeneriranjeFakture_MaloprodajniRacuni below differs only by the trailing i
    ''' and is a separate property.
    ''' </summary>
    Public Property frmGeneriranjeFakture_MaloprodajniRacun As String
        Get
            Return _frmGeneriranjeFakture_MaloprodajniRacun
        End Get
        Set(value As String)
            _frmGeneriranjeFakture_MaloprodajniRacun = value
            NotifyPropertyChanged("frmGeneriranjeFakture_MaloprodajniRacun")
        End Set
    End Property

    ''' <summary>
    ''' Plural form with its own field; setting it does not refresh
    ''' frmGeneriranjeFakture_MaloprodajniRacun.
    ''' </summary>
    Public Property frmGeneriranjeFakture_MaloprodajniRacuni As String
        Get
            Return _frmGeneriranjeFakture_MaloprodajniRacuni
        End Get
        Set(value As String)
            _frmGeneriranjeFakture_MaloprodajniRacuni = value
            NotifyPropertyChanged("frmGeneriranjeFakture_MaloprodajniRacuni")
        End Set
    End Property

    ''' <summary>
    ''' A caption named after a label rather than its content; the name is used as it stands in the
    ''' field and the literal.
    ''' </summary>
    Public Property frmGeneriranjeFakture_Label30 As String
        Get
            Return _frmGeneriranjeFakture_Label30
        End Get
        Set(value As String)
            _frmGeneriranjeFakture_Label30 = value
            ' If the property is renamed, this literal has to change with it or bound controls
            ' stop updating.
            NotifyPropertyChanged("frmGeneriranjeFakture_Label30")
        End Set
    End Property

    ''' <summary>
    ''' Wholesale counterpart of frmGeneriranjeFakture_MaloprodajniRacun, set and announced
    ''' independently.
    ''' </summary>
    Public Property frmGeneriranjeFakture_VeleprodajniRacun As String
        Get
            Return _frmGeneriranjeFakture_VeleprodajniRacun
        End Get
        Set(value As String)
            _frmGeneriranjeFakture_VeleprodajniRacun = value
            NotifyPropertyChanged("frmGeneriranjeFakture_VeleprodajniRacun")
        End Set
    End Property

    ''' <summary>
    ''' First of the frmGeneriranjeNarudzbenice_ texts, each with its own field and notification.
    ''' </summary>
    Public Property frmGeneriranjeNarudzbenice_SluziKaoPredlozak As String
        Get
            Return _frmGeneriranjeNarudzbenice_SluziKaoPredlozak
        End Get
        Set(value As String)
            _frmGeneriranjeNarudzbenice_SluziKaoPredlozak = value
            NotifyPropertyChanged("frmGeneriranjeNarudzbenice_SluziKaoPredlozak")
        End Set
    End Property

    Public Property frmGeneriranjeNarudzbenice_TabText As String
        Get
            Return _frmGeneriranjeNarudzbenice_TabText
        End Get
        Set(value As String)
            _frmGeneriranjeNarudzbenice_TabText = value
            NotifyPropertyChanged("frmGeneriranjeNarudzbenice_TabText")
        End Set
    End Property

    ''' <summary>
    ''' Column header text, independent of frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla.
    ''' </summary>
    Public Property frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena As String
        Get
            Return _frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena
        End Get
        Set(value As String)
            _frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena = value
            NotifyPropertyChanged("frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena")
        End Set
    End Property

    Public Property frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla As String
        Get
            Return _frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla
        End Get
        Set(value As String)
            _frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla = value
            NotifyPropertyChanged("frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla")
        End Set
    End Property

    ''' <summary>
    ''' Caption text only; whether prices are printed is not decided by this property.
    ''' </summary>
    Public Property frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju As String
        Get
            Return _frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju
        End Get
        Set(value As String)
            _frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju = value
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju")
        End Set
    End Property

    Public Property frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica As String
        Get
            Return _frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica
        End Get
        Set(value As String)
            _frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica = value
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica")
        End Set
    End Property

    Public Property frmGeneriranjeOtpremnice_SamoKolicina As String
        Get
            Return _frmGeneriranjeOtpremnice_SamoKolicina
        End Get
        Set(value As String)
            _frmGeneriranjeOtpremnice_SamoKolicina = value
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_SamoKolicina")
        End Set
    End Property

    ''' <summary>
    ''' Tab caption for this form, kept apart from the TabText properties of the other forms, each
    ''' with its own field.
    ''' </summary>
    Public Property frmGeneriranjeOtpremnice_TabText As String
        Get
            Return _frmGeneriranjeOtpremnice_TabText
        End Get
        Set(value As String)
            _frmGeneriranjeOtpremnice_TabText = value
            ' The last setter here follows the same order as all the others: store the field, then
            ' announce the exact property name.
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_TabText")
        End Set
    End Property

End Class

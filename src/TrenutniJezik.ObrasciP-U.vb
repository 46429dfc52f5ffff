' Holds display strings for the forms named in each property's prefix, each one exposed as a
' String property that data bindings can observe through INotifyPropertyChanged. Most setters
' store the value in a backing field and then call NotifyPropertyChanged with the property's own
' name, so bound controls re-read the getter. Properties ending in _Dvotocka, and the
' price-and-tax caption, have no field of their own and rebuild their text from other fields on
' every read. For most of the _Dvotocka captions, the base setter raises a second notification
' under the derived name, so one assignment refreshes both texts. Where a derived caption's own
' setter raises its name, assigning any value there is another way to make bound controls re-read
' it.
Imports System.ComponentModel

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable


    ''' <summary>
    ''' Plain properties here share one shape. The getter returns the field exactly as stored, with
    ''' no default or trimming, so it yields Nothing until the first assignment. The setter assigns
    ''' first and notifies second, so an event handler that reads the property already sees the new
    ''' text.
    ''' </summary>
    Property frmProdajaRate_Pocetak As String
        Get
            Return _frmProdajaRate_Pocetak
        End Get
        Set(value As String)
            _frmProdajaRate_Pocetak = value
            ' The string must match the property name exactly, because binding clients compare the
            ' PropertyChanged name with the property they bound. No equality check comes first, so
            ' assigning the same text again still raises the event.
            NotifyPropertyChanged("frmProdajaRate_Pocetak")
        End Set
    End Property
    ''' <summary>
    ''' Like the other frmProdajaRate_ entries, this only carries text. Nothing here validates,
    ''' trims or formats the value, so any string, including Nothing, is stored and handed to
    ''' bindings as given.
    ''' </summary>
    Property frmProdajaRate_Ponisti As String
        Get
            Return _frmProdajaRate_Ponisti
        End Get
        Set(value As String)
            _frmProdajaRate_Ponisti = value
            NotifyPropertyChanged("frmProdajaRate_Ponisti")
        End Set
    End Property
    Property frmProdajaRate_PrihvatiPromijene As String
        Get
            Return _frmProdajaRate_PrihvatiPromijene
        End Get
        Set(value As String)
            _frmProdajaRate_PrihvatiPromijene = value
            NotifyPropertyChanged("frmProdajaRate_PrihvatiPromijene")
        End Set
    End Property
    Property frmProdajaRate_ProdajaNaRate As String
        Get
            Return _frmProdajaRate_ProdajaNaRate
        End Get
        Set(value As String)
            _frmProdajaRate_ProdajaNaRate = value
            NotifyPropertyChanged("frmProdajaRate_ProdajaNaRate")
        End Set
    End Property
    ''' <summary>
    ''' Each entry in this group has its own field and its own notification name, and none reads
    ''' another's field. They can therefore be assigned in any order without one stale caption
    ''' affecting another.
    ''' </summary>
    Property frmProdajaRate_Prvi As String
        Get
            Return _frmProdajaRate_Prvi
        End Get
        Set(value As String)
            _frmProdajaRate_Prvi = value
            NotifyPropertyChanged("frmProdajaRate_Prvi")
        End Set
    End Property
    Property frmProdajaRate_Rata As String
        Get
            Return _frmProdajaRate_Rata
        End Get
        Set(value As String)
            _frmProdajaRate_Rata = value
            NotifyPropertyChanged("frmProdajaRate_Rata")
        End Set
    End Property
    ''' <summary>
    ''' This field is also read by frmProdajaRate_GroupBox1_Dvotocka below, so it is the single
    ''' stored copy behind both captions.
    ''' </summary>
    Property frmProdajaRate_GroupBox1 As String
        Get
            Return _frmProdajaRate_GroupBox1
        End Get
        Set(value As String)
            _frmProdajaRate_GroupBox1 = value
            NotifyPropertyChanged("frmProdajaRate_GroupBox1")
        End Set
    End Property
    ''' <summary>
    ''' A derived caption with no field of its own: the getter appends a space and a colon to the
    ''' frmProdajaRate_GroupBox1 field on each read. A field holding "X" gives "X :". A field still
    ''' Nothing counts as an empty string under VB's &amp;, so the result is " :".
    ''' </summary>
    Property frmProdajaRate_GroupBox1_Dvotocka As String
        Get
            Return _frmProdajaRate_GroupBox1 & " :"
        End Get
        Set(value As String)
            ' The assigned value is discarded. The setter exists only to raise this property's
            ' name, which makes bound controls call the getter again and pick up the current base
            ' field.
            NotifyPropertyChanged("frmProdajaRate_GroupBox1_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' The rb prefix and the rest of the name are kept exactly as spelled. The property name, its
    ''' field and the notification string must all agree for bindings to refresh.
    ''' </summary>
    Property frmProdajaRate_rbKorisnikDefinira As String
        Get
            Return _frmProdajaRate_rbKorisnikDefinira
        End Get
        Set(value As String)
            _frmProdajaRate_rbKorisnikDefinira = value
            NotifyPropertyChanged("frmProdajaRate_rbKorisnikDefinira")
        End Set
    End Property


    Property frmProdajaRate_Realizirano As String
        Get
            Return _frmProdajaRate_Realizirano
        End Get
        Set(value As String)
            _frmProdajaRate_Realizirano = value
            NotifyPropertyChanged("frmProdajaRate_Realizirano")
        End Set
    End Property
    Property frmProdajaRate_Svaki As String
        Get
            Return _frmProdajaRate_Svaki
        End Get
        Set(value As String)
            _frmProdajaRate_Svaki = value
            NotifyPropertyChanged("frmProdajaRate_Svaki")
        End Set
    End Property
    Property frmProdajaRate_Svakih As String
        Get
            Return _frmProdajaRate_Svakih
        End Get
        Set(value As String)
            _frmProdajaRate_Svakih = value
            NotifyPropertyChanged("frmProdajaRate_Svakih")
        End Set
    End Property
    ''' <summary>
    ''' Svaki, Svakih and Svakog are three separate properties, each with its own field and
    ''' notification. Setting one never changes or refreshes the others.
    ''' </summary>
    Property frmProdajaRate_Svakog As String
        Get
            Return _frmProdajaRate_Svakog
        End Get
        Set(value As String)
            _frmProdajaRate_Svakog = value
            NotifyPropertyChanged("frmProdajaRate_Svakog")
        End Set
    End Property
    Property frmProdajaRate_Tjedan As String
        Get
            Return _frmProdajaRate_Tjedan
        End Get
        Set(value As String)
            _frmProdajaRate_Tjedan = value
            NotifyPropertyChanged("frmProdajaRate_Tjedan")
        End Set
    End Property

    Property frmProdajaRate_Treci As String
        Get
            Return _frmProdajaRate_Treci
        End Get
        Set(value As String)
            _frmProdajaRate_Treci = value
            NotifyPropertyChanged("frmProdajaRate_Treci")
        End Set
    End Property
    ''' <summary>
    ''' Stored and returned as a plain string like its neighbours. No number formatting happens
    ''' here, whatever text a caller puts in is what bound controls show.
    ''' </summary>
    Property frmProdajaRate_UkupnoIznos As String
        Get
            Return _frmProdajaRate_UkupnoIznos
        End Get
        Set(value As String)
            _frmProdajaRate_UkupnoIznos = value
            NotifyPropertyChanged("frmProdajaRate_UkupnoIznos")
        End Set
    End Property
    Property frmProdajaRate_Zadano As String
        Get
            Return _frmProdajaRate_Zadano
        End Get
        Set(value As String)
            _frmProdajaRate_Zadano = value
            NotifyPropertyChanged("frmProdajaRate_Zadano")
        End Set
    End Property
    Property frmProdajaRate_ZadnjaRata As String
        Get
            Return _frmProdajaRate_ZadnjaRata
        End Get
        Set(value As String)
            _frmProdajaRate_ZadnjaRata = value
            NotifyPropertyChanged("frmProdajaRate_ZadnjaRata")
        End Set
    End Property
    ''' <summary>
    ''' This is the last property in the frmProdajaRate_ group. Adding another one means copying the
    ''' field, getter, setter and notification name together, with the name written identically in
    ''' each place.
    ''' </summary>
    Property frmProdajaRate_ZavrsetakAkcije As String
        Get
            Return _frmProdajaRate_ZavrsetakAkcije
        End Get
        Set(value As String)
            _frmProdajaRate_ZavrsetakAkcije = value
            NotifyPropertyChanged("frmProdajaRate_ZavrsetakAkcije")
        End Set
    End Property
    ''' <summary>
    ''' The frmRacuniPlacanje_ group starts here. As above, each property pairs one field with one
    ''' notification name, and nothing in this group is derived from another property.
    ''' </summary>
    Property frmRacuniPlacanje_tekstUlazniRacun As String
        Get
            Return _frmRacuniPlacanje_tekstUlazniRacun
        End Get
        Set(value As String)
            _frmRacuniPlacanje_tekstUlazniRacun = value
            NotifyPropertyChanged("frmRacuniPlacanje_tekstUlazniRacun")
        End Set
    End Property
    ''' <summary>
    ''' DatumIsplate and DatumUplate are stored independently. Although the names are similar,
    ''' neither setter notifies the other's name.
    ''' </summary>
    Property frmRacuniPlacanje_DatumIsplate As String
        Get
            Return _frmRacuniPlacanje_DatumIsplate
        End Get
        Set(value As String)
            _frmRacuniPlacanje_DatumIsplate = value
            NotifyPropertyChanged("frmRacuniPlacanje_DatumIsplate")
        End Set
    End Property
    Property frmRacuniPlacanje_DatumUplate As String
        Get
            Return _frmRacuniPlacanje_DatumUplate
        End Get
        Set(value As String)
            _frmRacuniPlacanje_DatumUplate = value
            NotifyPropertyChanged("frmRacuniPlacanje_DatumUplate")
        End Set
    End Property
    ''' <summary>
    ''' Holds text only, not an amount. The String type means no conversion or culture formatting is
    ''' applied between setting and reading.
    ''' </summary>
    Property frmRacuniPlacanje_IznosUplate As String
        Get
            Return _frmRacuniPlacanje_IznosUplate
        End Get
        Set(value As String)
            _frmRacuniPlacanje_IznosUplate = value
            NotifyPropertyChanged("frmRacuniPlacanje_IznosUplate")
        End Set
    End Property
    Property frmRacuniPlacanje_IznosIsplate As String
        Get
            Return _frmRacuniPlacanje_IznosIsplate
        End Get
        Set(value As String)
            _frmRacuniPlacanje_IznosIsplate = value
            NotifyPropertyChanged("frmRacuniPlacanje_IznosIsplate")
        End Set
    End Property
    Property frmRacuniPlacanje_PopisUplataPoRacunu As String
        Get
            Return _frmRacuniPlacanje_PopisUplataPoRacunu
        End Get
        Set(value As String)
            _frmRacuniPlacanje_PopisUplataPoRacunu = value
            NotifyPropertyChanged("frmRacuniPlacanje_PopisUplataPoRacunu")
        End Set
    End Property
    Property frmRacuniPlacanje_PopisIsplataPoRacunu As String
        Get
            Return _frmRacuniPlacanje_PopisIsplataPoRacunu
        End Get
        Set(value As String)
            _frmRacuniPlacanje_PopisIsplataPoRacunu = value
            NotifyPropertyChanged("frmRacuniPlacanje_PopisIsplataPoRacunu")
        End Set
    End Property
    ''' <summary>
    ''' Upper-case names such as this one must stay spelled exactly as they are. Renaming one means
    ''' changing the property, its field, the notification string and every binding path together,
    ''' or bound controls stop refreshing.
    ''' </summary>
    Property frmRacuniPlacanje_RACUNIZNOS As String
        Get
            Return _frmRacuniPlacanje_RACUNIZNOS
        End Get
        Set(value As String)
            _frmRacuniPlacanje_RACUNIZNOS = value
            NotifyPropertyChanged("frmRacuniPlacanje_RACUNIZNOS")
        End Set
    End Property
    Property frmRacuniPlacanje_RAZLIKA As String
        Get
            Return _frmRacuniPlacanje_RAZLIKA
        End Get
        Set(value As String)
            _frmRacuniPlacanje_RAZLIKA = value
            NotifyPropertyChanged("frmRacuniPlacanje_RAZLIKA")
        End Set
    End Property
    ''' <summary>
    ''' SPREMIUPLATU and SPREMIISPLATU differ by only two letters yet are separate fields and
    ''' notifications. A typo that swaps them in the string would refresh the wrong binding.
    ''' </summary>
    Property frmRacuniPlacanje_SPREMIUPLATU As String
        Get
            Return _frmRacuniPlacanje_SPREMIUPLATU
        End Get
        Set(value As String)
            _frmRacuniPlacanje_SPREMIUPLATU = value
            NotifyPropertyChanged("frmRacuniPlacanje_SPREMIUPLATU")
        End Set
    End Property
    Property frmRacuniPlacanje_SPREMIISPLATU As String
        Get
            Return _frmRacuniPlacanje_SPREMIISPLATU
        End Get
        Set(value As String)
            _frmRacuniPlacanje_SPREMIISPLATU = value
            NotifyPropertyChanged("frmRacuniPlacanje_SPREMIISPLATU")
        End Set
    End Property
    Property frmRacuniPlacanje_UplataNaZiroRacun As String
        Get
            Return _frmRacuniPlacanje_UplataNaZiroRacun
        End Get
        Set(value As String)
            _frmRacuniPlacanje_UplataNaZiroRacun = value
            NotifyPropertyChanged("frmRacuniPlacanje_UplataNaZiroRacun")
        End Set
    End Property
    Property frmRacuniPlacanje_IsplataSaZiroRacuna As String
        Get
            Return _frmRacuniPlacanje_IsplataSaZiroRacuna
        End Get
        Set(value As String)
            _frmRacuniPlacanje_IsplataSaZiroRacuna = value
            NotifyPropertyChanged("frmRacuniPlacanje_IsplataSaZiroRacuna")
        End Set
    End Property
    ''' <summary>
    ''' UPLATAUKUPNO and ISPLATAUKUPNO below have no computed relationship here. Each is just the
    ''' text last assigned to it.
    ''' </summary>
    Property frmRacuniPlacanje_UPLATAUKUPNO As String
        Get
            Return _frmRacuniPlacanje_UPLATAUKUPNO
        End Get
        Set(value As String)
            _frmRacuniPlacanje_UPLATAUKUPNO = value
            NotifyPropertyChanged("frmRacuniPlacanje_UPLATAUKUPNO")
        End Set
    End Property
    Property frmRacuniPlacanje_ISPLATAUKUPNO As String
        Get
            Return _frmRacuniPlacanje_ISPLATAUKUPNO
        End Get
        Set(value As String)
            _frmRacuniPlacanje_ISPLATAUKUPNO = value
            NotifyPropertyChanged("frmRacuniPlacanje_ISPLATAUKUPNO")
        End Set
    End Property
    ''' <summary>
    ''' This is the final entry of the frmRacuniPlacanje_ group. Its notification name is the
    ''' property name verbatim, like every plain setter in this class.
    ''' </summary>
    Property frmRacuniPlacanje_ZATVORI As String
        Get
            Return _frmRacuniPlacanje_ZATVORI
        End Get
        Set(value As String)
            _frmRacuniPlacanje_ZATVORI = value
            NotifyPropertyChanged("frmRacuniPlacanje_ZATVORI")
        End Set
    End Property

    ''' <summary>
    ''' This group holds a single property with one field and one notification name.
    ''' </summary>
    Property frmSifrePartneri_OdaberitePartnera As String
        Get
            Return _frmSifrePartneri_OdaberitePartnera
        End Get
        Set(value As String)
            _frmSifrePartneri_OdaberitePartnera = value
            NotifyPropertyChanged("frmSifrePartneri_OdaberitePartnera")
        End Set
    End Property

    ''' <summary>
    ''' This starts the frmSifreProizvoda_ group. Label1, Roba and Usluge below follow the same
    ''' store-then-notify pattern, each independent of the others.
    ''' </summary>
    Property frmSifreProizvoda_GrupaProizvoda As String
        Get
            Return _frmSifreProizvoda_GrupaProizvoda
        End Get
        Set(value As String)
            _frmSifreProizvoda_GrupaProizvoda = value
            NotifyPropertyChanged("frmSifreProizvoda_GrupaProizvoda")
        End Set
    End Property

    Property frmSifreProizvoda_Label1 As String
        Get
            Return _frmSifreProizvoda_Label1
        End Get
        Set(value As String)
            _frmSifreProizvoda_Label1 = value
            NotifyPropertyChanged("frmSifreProizvoda_Label1")
        End Set
    End Property

    Property frmSifreProizvoda_Roba As String
        Get
            Return _frmSifreProizvoda_Roba
        End Get
        Set(value As String)
            _frmSifreProizvoda_Roba = value
            NotifyPropertyChanged("frmSifreProizvoda_Roba")
        End Set
    End Property

    Property frmSifreProizvoda_Usluge As String
        Get
            Return _frmSifreProizvoda_Usluge
        End Get
        Set(value As String)
            _frmSifreProizvoda_Usluge = value
            NotifyPropertyChanged("frmSifreProizvoda_Usluge")
        End Set
    End Property

    ''' <summary>
    ''' This starts the frmTecaj_ group. NovaValuta, NoviTecaj and OsnovnaValuta are plain stored
    ''' strings, and only OznakaZaIspis feeds a derived caption.
    ''' </summary>
    Property frmTecaj_NovaValuta As String
        Get
            Return _frmTecaj_NovaValuta
        End Get
        Set(value As String)
            _frmTecaj_NovaValuta = value
            NotifyPropertyChanged("frmTecaj_NovaValuta")
        End Set
    End Property
    Property frmTecaj_NoviTecaj As String
        Get
            Return _frmTecaj_NoviTecaj
        End Get
        Set(value As String)
            _frmTecaj_NoviTecaj = value
            NotifyPropertyChanged("frmTecaj_NoviTecaj")
        End Set
    End Property
    Property frmTecaj_OsnovnaValuta As String
        Get
            Return _frmTecaj_OsnovnaValuta
        End Get
        Set(value As String)
            _frmTecaj_OsnovnaValuta = value
            NotifyPropertyChanged("frmTecaj_OsnovnaValuta")
        End Set
    End Property
    ''' <summary>
    ''' One assignment here updates two bindings. After storing the field, the setter raises its own
    ''' name and then the name of the starred colon variant, whose getter reads this same field.
    ''' </summary>
    Property frmTecaj_OznakaZaIspis As String
        Get
            Return _frmTecaj_OznakaZaIspis
        End Get
        Set(value As String)
            _frmTecaj_OznakaZaIspis = value
            NotifyPropertyChanged("frmTecaj_OznakaZaIspis")
            ' Without this second call, a control bound to
            ' frmTecaj_OznakaZaIspis_Zvjezdica_Dvotocka would keep the text from its last read.
            ' That property has no field of its own whose change could be noticed.
            NotifyPropertyChanged("frmTecaj_OznakaZaIspis_Zvjezdica_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Suffixes the field with a space, an asterisk and a colon, so a field holding "X" gives "X *
    ''' :" and a Nothing field gives " * :". The empty setter accepts assignments but does nothing,
    ''' not even notify, so this caption changes only through frmTecaj_OznakaZaIspis.
    ''' </summary>
    Property frmTecaj_OznakaZaIspis_Zvjezdica_Dvotocka As String
        Get
            Return _frmTecaj_OznakaZaIspis & " * :"
        End Get
        Set(value As String)

        End Set
    End Property
    Property frmTecaj_PopisValuta As String
        Get
            Return _frmTecaj_PopisValuta
        End Get
        Set(value As String)
            _frmTecaj_PopisValuta = value
            NotifyPropertyChanged("frmTecaj_PopisValuta")
        End Set
    End Property

    ''' <summary>
    ''' This starts the frmToDo_ group of five independent stored captions. Each setter raises only
    ''' its own name.
    ''' </summary>
    Property frmToDo_ODUSTANI As String
        Get
            Return _frmToDo_ODUSTANI
        End Get
        Set(value As String)
            _frmToDo_ODUSTANI = value
            NotifyPropertyChanged("frmToDo_ODUSTANI")
        End Set
    End Property
    Property frmToDo_PONUDA As String
        Get
            Return _frmToDo_PONUDA
        End Get
        Set(value As String)
            _frmToDo_PONUDA = value
            NotifyPropertyChanged("frmToDo_PONUDA")
        End Set
    End Property
    Property frmToDo_RACUN As String
        Get
            Return _frmToDo_RACUN
        End Get
        Set(value As String)
            _frmToDo_RACUN = value
            NotifyPropertyChanged("frmToDo_RACUN")
        End Set
    End Property
    Property frmToDo_UPONUDU As String
        Get
            Return _frmToDo_UPONUDU
        End Get
        Set(value As String)
            _frmToDo_UPONUDU = value
            NotifyPropertyChanged("frmToDo_UPONUDU")
        End Set
    End Property
    Property frmToDo_URACUN As String
        Get
            Return _frmToDo_URACUN
        End Get
        Set(value As String)
            _frmToDo_URACUN = value
            NotifyPropertyChanged("frmToDo_URACUN")
        End Set
    End Property


    ''' <summary>
    ''' This starts the frmTraziDetaljnoPartneri_ group. The _Text property below is an ordinary
    ''' stored string like the labels, with its own field and notification.
    ''' </summary>
    Property frmTraziDetaljnoPartneri_FILTRIRAJPOPIS As String
        Get
            Return _frmTraziDetaljnoPartneri_FILTRIRAJPOPIS
        End Get
        Set(value As String)
            _frmTraziDetaljnoPartneri_FILTRIRAJPOPIS = value
            NotifyPropertyChanged("frmTraziDetaljnoPartneri_FILTRIRAJPOPIS")
        End Set
    End Property
    Property frmTraziDetaljnoPartneri_Label1 As String
        Get
            Return _frmTraziDetaljnoPartneri_Label1
        End Get
        Set(value As String)
            _frmTraziDetaljnoPartneri_Label1 = value
            NotifyPropertyChanged("frmTraziDetaljnoPartneri_Label1")
        End Set
    End Property
    Property frmTraziDetaljnoPartneri_Text As String
        Get
            Return _frmTraziDetaljnoPartneri_Text
        End Get
        Set(value As String)
            _frmTraziDetaljnoPartneri_Text = value
            NotifyPropertyChanged("frmTraziDetaljnoPartneri_Text")
        End Set
    End Property
    Property frmTraziDetaljnoRacuni_Text As String
        Get
            Return _frmTraziDetaljnoRacuni_Text
        End Get
        Set(value As String)
            _frmTraziDetaljnoRacuni_Text = value
            NotifyPropertyChanged("frmTraziDetaljnoRacuni_Text")
        End Set
    End Property
    ''' <summary>
    ''' The double underscore is part of the name. It must appear identically in the field, in the
    ''' notification string and in any binding path that targets this property.
    ''' </summary>
    Property frmTraziDetaljnoRacuni__PregledOznacenih As String
        Get
            Return _frmTraziDetaljnoRacuni__PregledOznacenih
        End Get
        Set(value As String)
            _frmTraziDetaljnoRacuni__PregledOznacenih = value
            NotifyPropertyChanged("frmTraziDetaljnoRacuni__PregledOznacenih")
        End Set
    End Property
    Property frmTraziDetaljnoRacuni__PRIHVATI As String
        Get
            Return _frmTraziDetaljnoRacuni__PRIHVATI
        End Get
        Set(value As String)
            _frmTraziDetaljnoRacuni__PRIHVATI = value
            NotifyPropertyChanged("frmTraziDetaljnoRacuni__PRIHVATI")
        End Set
    End Property
    Property frmTraziDetaljnoRacuni_PopisUsluga As String
        Get
            Return _frmTraziDetaljnoRacuni_PopisUsluga
        End Get
        Set(value As String)
            _frmTraziDetaljnoRacuni_PopisUsluga = value
            NotifyPropertyChanged("frmTraziDetaljnoRacuni_PopisUsluga")
        End Set
    End Property
    ''' <summary>
    ''' This starts the frmUFakture_ group. The tBtn and tMn prefixes are kept as written, and each
    ''' property is independent of the others.
    ''' </summary>
    Property frmUFakture_tBtnNovi As String
        Get
            Return _frmUFakture_tBtnNovi
        End Get
        Set(value As String)
            _frmUFakture_tBtnNovi = value
            NotifyPropertyChanged("frmUFakture_tBtnNovi")
        End Set
    End Property
    Property frmUFakture_tBtnSpremi As String
        Get
            Return _frmUFakture_tBtnSpremi
        End Get
        Set(value As String)
            _frmUFakture_tBtnSpremi = value
            NotifyPropertyChanged("frmUFakture_tBtnSpremi")
        End Set
    End Property
    Property frmUFakture_tMnNovaPonuda As String
        Get
            Return _frmUFakture_tMnNovaPonuda
        End Get
        Set(value As String)
            _frmUFakture_tMnNovaPonuda = value
            NotifyPropertyChanged("frmUFakture_tMnNovaPonuda")
        End Set
    End Property
    Property frmUFakture_tMnNoviIno As String
        Get
            Return _frmUFakture_tMnNoviIno
        End Get
        Set(value As String)
            _frmUFakture_tMnNoviIno = value
            NotifyPropertyChanged("frmUFakture_tMnNoviIno")
        End Set
    End Property
    ''' <summary>
    ''' NoviIno, NoviInoLike and NoviLike are four separate fields counting NoviIno above. None of
    ''' their setters refreshes another's binding.
    ''' </summary>
    Property frmUFakture_tMnNoviInoLike As String
        Get
            Return _frmUFakture_tMnNoviInoLike
        End Get
        Set(value As String)
            _frmUFakture_tMnNoviInoLike = value
            NotifyPropertyChanged("frmUFakture_tMnNoviInoLike")
        End Set
    End Property
    Property frmUFakture_tMnNoviLike As String
        Get
            Return _frmUFakture_tMnNoviLike
        End Get
        Set(value As String)
            _frmUFakture_tMnNoviLike = value
            NotifyPropertyChanged("frmUFakture_tMnNoviLike")
        End Set
    End Property

    ''' <summary>
    ''' Builds its text on each read from two fields, _Global_Cijena and _Global_Porez, joined by "
    ''' + ". Fields holding "A" and "B" give "A + B", and a field still Nothing contributes an empty
    ''' string, so the result could be " + B".
    ''' </summary>
    Property frmUnosArtikal_CijenaPorez As String
        Get
            Return _Global_Cijena & " + " & _Global_Porez
        End Get
        Set(value As String)
            ' The assigned value is ignored. The assignment only raises this property's name so
            ' bound controls re-read the combined text from the two source fields as they
            ' currently stand.
            NotifyPropertyChanged("frmUnosArtikal_CijenaPorez")
        End Set
    End Property
    ''' <summary>
    ''' This starts the frmUnosArtikal_ stored captions. Unlike CijenaPorez above, NovaSifra and
    ''' UnosNaSkladiste keep their own fields and return them unchanged.
    ''' </summary>
    Property frmUnosArtikal_NovaSifra As String
        Get
            Return _frmUnosArtikal_NovaSifra
        End Get
        Set(value As String)
            _frmUnosArtikal_NovaSifra = value
            NotifyPropertyChanged("frmUnosArtikal_NovaSifra")
        End Set
    End Property
    Property frmUnosArtikal_UnosNaSkladiste As String
        Get
            Return _frmUnosArtikal_UnosNaSkladiste
        End Get
        Set(value As String)
            _frmUnosArtikal_UnosNaSkladiste = value
            NotifyPropertyChanged("frmUnosArtikal_UnosNaSkladiste")
        End Set
    End Property
    ''' <summary>
    ''' The frmUnosDostavnice_ pair below are plain stored strings. Their btnSpremi is a different
    ''' field from the frmUnosDostavniceDobavljaca_btnSpremi that follows.
    ''' </summary>
    Property frmUnosDostavnice_btnSpremi As String
        Get
            Return _frmUnosDostavnice_btnSpremi
        End Get
        Set(value As String)
            _frmUnosDostavnice_btnSpremi = value
            NotifyPropertyChanged("frmUnosDostavnice_btnSpremi")
        End Set
    End Property
    Property frmUnosDostavnice_TabText As String
        Get
            Return _frmUnosDostavnice_TabText
        End Get
        Set(value As String)
            _frmUnosDostavnice_TabText = value
            NotifyPropertyChanged("frmUnosDostavnice_TabText")
        End Set
    End Property
    Property frmUnosDostavniceDobavljaca_btnSpremi As String
        Get
            Return _frmUnosDostavniceDobavljaca_btnSpremi
        End Get
        Set(value As String)
            _frmUnosDostavniceDobavljaca_btnSpremi = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_btnSpremi")
        End Set
    End Property
    ''' <summary>
    ''' Like frmTecaj_OznakaZaIspis, this setter stores once and notifies twice. The second name
    ''' belongs to the colon variant that reads this same field, so both captions refresh together.
    ''' </summary>
    Property frmUnosDostavniceDobavljaca_Label2 As String
        Get
            Return _frmUnosDostavniceDobavljaca_Label2
        End Get
        Set(value As String)
            _frmUnosDostavniceDobavljaca_Label2 = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_Label2")
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_Label2_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Returns the Label2 field followed by " :" on every read. The empty setter does nothing, so
    ''' assigning here changes neither the text nor any binding.
    ''' </summary>
    Property frmUnosDostavniceDobavljaca_Label2_Dvotocka As String
        Get
            Return _frmUnosDostavniceDobavljaca_Label2 & " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Label5, Odgoda and TabText below are independent stored strings. None of them has a derived
    ''' colon variant in this group.
    ''' </summary>
    Property frmUnosDostavniceDobavljaca_Label5 As String
        Get
            Return _frmUnosDostavniceDobavljaca_Label5
        End Get
        Set(value As String)
            _frmUnosDostavniceDobavljaca_Label5 = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_Label5")
        End Set
    End Property
    Property frmUnosDostavniceDobavljaca_Odgoda As String
        Get
            Return _frmUnosDostavniceDobavljaca_Odgoda
        End Get
        Set(value As String)
            _frmUnosDostavniceDobavljaca_Odgoda = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_Odgoda")
        End Set
    End Property
    Property frmUnosDostavniceDobavljaca_TabText As String
        Get
            Return _frmUnosDostavniceDobavljaca_TabText
        End Get
        Set(value As String)
            _frmUnosDostavniceDobavljaca_TabText = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_TabText")
        End Set
    End Property
    ''' <summary>
    ''' This is the only frmUnosFakturaDostavnica_ entry, a plain stored caption with a single
    ''' notification.
    ''' </summary>
    Property frmUnosFakturaDostavnica_BrojOtpremnice As String
        Get
            Return _frmUnosFakturaDostavnica_BrojOtpremnice
        End Get
        Set(value As String)
            _frmUnosFakturaDostavnica_BrojOtpremnice = value
            NotifyPropertyChanged("frmUnosFakturaDostavnica_BrojOtpremnice")
        End Set
    End Property
    ''' <summary>
    ''' This starts the frmUnosInoPonude_ group. Three of its properties, this one,
    ''' JezikZaIspisPonude and PonudaJeUValuti, each feed a colon variant, and their setters raise
    ''' both names in a fixed order: base first, then derived.
    ''' </summary>
    Property frmUnosInoPonude_BrojPonude As String
        Get
            Return _frmUnosInoPonude_BrojPonude
        End Get
        Set(value As String)
            _frmUnosInoPonude_BrojPonude = value
            NotifyPropertyChanged("frmUnosInoPonude_BrojPonude")
            NotifyPropertyChanged("frmUnosInoPonude_BrojPonude_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Derived from the BrojPonude field as field &amp; " :". It holds no state, so its value is
    ''' always consistent with the base field at the moment of reading.
    ''' </summary>
    Property frmUnosInoPonude_BrojPonude_Dvotocka As String
        Get
            Return _frmUnosInoPonude_BrojPonude & " :"
        End Get
        Set(value As String)

        End Set
    End Property

    Property frmUnosInoPonude_JezikZaIspisPonude As String
        Get
            Return _frmUnosInoPonude_JezikZaIspisPonude
        End Get
        Set(value As String)
            _frmUnosInoPonude_JezikZaIspisPonude = value
            NotifyPropertyChanged("frmUnosInoPonude_JezikZaIspisPonude")
            ' This raises the variant's name after the field is stored. When a bound control
            ' reacts and reads the variant, the concatenation already uses the new text.
            NotifyPropertyChanged("frmUnosInoPonude_JezikZaIspisPonude_Dvotocka")
        End Set
    End Property
    Property frmUnosInoPonude_JezikZaIspisPonude_Dvotocka As String
        Get
            ' Returns the language-label field followed by " :". An assignment through the empty
            ' setter is silently dropped.
            Return _frmUnosInoPonude_JezikZaIspisPonude & " :"
        End Get
        Set(value As String)

        End Set
    End Property

    Property frmUnosInoPonude_PonudaJeUValuti As String
        Get
            Return _frmUnosInoPonude_PonudaJeUValuti
        End Get
        Set(value As String)
            _frmUnosInoPonude_PonudaJeUValuti = value
            NotifyPropertyChanged("frmUnosInoPonude_PonudaJeUValuti")

            ' The blank line above does not change behaviour. This call still runs in the same
            ' setter, right after the base name is raised.
            NotifyPropertyChanged("frmUnosInoPonude_PonudaJeUValuti_Dvotocka")
        End Set
    End Property
    Property frmUnosInoPonude_PonudaJeUValuti_Dvotocka As String
        Get
            ' Returns the PonudaJeUValuti field with " :" appended. Like the other colon variants,
            ' it has no field and no effective setter.
            Return _frmUnosInoPonude_PonudaJeUValuti & " :"
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' PonudaVrijedi and SpremiPonudu below are plain stored captions without colon variants.
    ''' </summary>
    Property frmUnosInoPonude_PonudaVrijedi As String
        Get
            Return _frmUnosInoPonude_PonudaVrijedi
        End Get
        Set(value As String)
            _frmUnosInoPonude_PonudaVrijedi = value
            NotifyPropertyChanged("frmUnosInoPonude_PonudaVrijedi")
        End Set
    End Property
    Property frmUnosInoPonude_SpremiPonudu As String
        Get
            Return _frmUnosInoPonude_SpremiPonudu
        End Get
        Set(value As String)
            _frmUnosInoPonude_SpremiPonudu = value
            NotifyPropertyChanged("frmUnosInoPonude_SpremiPonudu")
        End Set
    End Property
    ''' <summary>
    ''' This starts the frmUnosInoRacun_ group. This setter raises a second name for a
    ''' colon-suffixed TabText variant, so any property or binding with exactly that name re-reads
    ''' after one assignment.
    ''' </summary>
    Property frmUnosInoRacun_TabText As String
        Get
            Return _frmUnosInoRacun_TabText
        End Get
        Set(value As String)
            _frmUnosInoRacun_TabText = value
            NotifyPropertyChanged("frmUnosInoRacun_TabText")
            NotifyPropertyChanged("frmUnosInoRacun_TabText_Dvotocka")
        End Set
    End Property
    Property frmUnosInoRacun_JezikZaIspis As String
        Get
            Return _frmUnosInoRacun_JezikZaIspis
        End Get
        Set(value As String)
            ' The store-then-notify-twice order is the same as in the other base setters. The
            ' derived JezikZaIspis_Dvotocka text is built from this field when bound controls
            ' react.
            _frmUnosInoRacun_JezikZaIspis = value
            NotifyPropertyChanged("frmUnosInoRacun_JezikZaIspis")
            NotifyPropertyChanged("frmUnosInoRacun_JezikZaIspis_Dvotocka")
        End Set
    End Property
    Property frmUnosInoRacun_JezikZaIspis_Dvotocka As String
        Get
            ' Returns the JezikZaIspis field followed by " :"; a Nothing field gives " :". The
            ' setter is empty, so the text can change only through the base property.
            Return _frmUnosInoRacun_JezikZaIspis & " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' This is a plain stored caption with no colon variant. Its setter raises only its own name.
    ''' </summary>
    Property frmUnosInoRacun_PrevediNaziveArtikala As String
        Get
            Return _frmUnosInoRacun_PrevediNaziveArtikala
        End Get
        Set(value As String)
            _frmUnosInoRacun_PrevediNaziveArtikala = value
            NotifyPropertyChanged("frmUnosInoRacun_PrevediNaziveArtikala")
        End Set
    End Property

    Property frmUnosInoRacun_RacunJeUValuti As String
        Get
            Return _frmUnosInoRacun_RacunJeUValuti
        End Get
        Set(value As String)
            _frmUnosInoRacun_RacunJeUValuti = value
            NotifyPropertyChanged("frmUnosInoRacun_RacunJeUValuti")
            NotifyPropertyChanged("frmUnosInoRacun_RacunJeUValuti_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Derived as the RacunJeUValuti field &amp; " :", recomputed on each read. Assignments to it
    ''' are accepted and ignored.
    ''' </summary>
    Property frmUnosInoRacun_RacunJeUValuti_Dvotocka As String
        Get
            Return _frmUnosInoRacun_RacunJeUValuti & " :"
        End Get
        Set(value As String)

        End Set
    End Property

    Property frmUnosInoRacun_UnosArtikalaUValuti As String
        Get
            Return _frmUnosInoRacun_UnosArtikalaUValuti
        End Get
        Set(value As String)
            _frmUnosInoRacun_UnosArtikalaUValuti = value
            NotifyPropertyChanged("frmUnosInoRacun_UnosArtikalaUValuti")
            NotifyPropertyChanged("frmUnosInoRacun_UnosArtikalaUValuti_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Returns the UnosArtikalaUValuti field with " :" appended. It is refreshed only by the second
    ''' notification in the base setter above.
    ''' </summary>
    Property frmUnosInoRacun_UnosArtikalaUValuti_Dvotocka As String
        Get
            Return _frmUnosInoRacun_UnosArtikalaUValuti & " :"
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' This is the only frmUnosNarudzbe_ entry. Like the other base captions with a colon variant,
    ''' it raises both its own name and the _Dvotocka name on every assignment.
    ''' </summary>
    Property frmUnosNarudzbe_Label5 As String
        Get
            Return _frmUnosNarudzbe_Label5
        End Get
        Set(value As String)
            _frmUnosNarudzbe_Label5 = value
            NotifyPropertyChanged("frmUnosNarudzbe_Label5")
            NotifyPropertyChanged("frmUnosNarudzbe_Label5_Dvotocka")
        End Set
    End Property
    Property frmUnosNarudzbe_Label5_Dvotocka As String
        Get
            ' Concatenates the Label5 field of frmUnosNarudzbe_ with " :". This is a different
            ' field from frmUnosDostavniceDobavljaca_Label5 despite the shared Label5 suffix.
            Return _frmUnosNarudzbe_Label5 & " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' This starts the frmUnosNarudzbenice_ group, which runs to the end of the class. Every entry
    ''' is a plain stored caption with a single notification and no derived variant.
    ''' </summary>
    Property frmUnosNarudzbenice_btnSpremi As String
        Get
            Return _frmUnosNarudzbenice_btnSpremi
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_btnSpremi = value
            NotifyPropertyChanged("frmUnosNarudzbenice_btnSpremi")
        End Set
    End Property
    Property frmUnosNarudzbenice_chkUcitavanjeDobavljacJeNabavljac As String
        Get
            Return _frmUnosNarudzbenice_chkUcitavanjeDobavljacJeNabavljac
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_chkUcitavanjeDobavljacJeNabavljac = value
            NotifyPropertyChanged("frmUnosNarudzbenice_chkUcitavanjeDobavljacJeNabavljac")
        End Set
    End Property
    ''' <summary>
    ''' The name is kept exactly as spelled. The notification string repeats it letter for letter,
    ''' and a binding path has to use the same spelling to receive updates.
    ''' </summary>
    Property frmUnosNarudzbenice_KolicinaRobeNaSkladictuJeManjaIliJednaka As String
        Get
            Return _frmUnosNarudzbenice_KolicinaRobeNaSkladictuJeManjaIliJednaka
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_KolicinaRobeNaSkladictuJeManjaIliJednaka = value
            NotifyPropertyChanged("frmUnosNarudzbenice_KolicinaRobeNaSkladictuJeManjaIliJednaka")
        End Set
    End Property
    Property frmUnosNarudzbenice_Label1 As String
        Get
            Return _frmUnosNarudzbenice_Label1
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_Label1 = value
            NotifyPropertyChanged("frmUnosNarudzbenice_Label1")
        End Set
    End Property
    Property frmUnosNarudzbenice_lnkOdabirParametara As String
        Get
            Return _frmUnosNarudzbenice_lnkOdabirParametara
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_lnkOdabirParametara = value
            NotifyPropertyChanged("frmUnosNarudzbenice_lnkOdabirParametara")
        End Set
    End Property
    Property frmUnosNarudzbenice_PopisArtikala As String
        Get
            Return _frmUnosNarudzbenice_PopisArtikala
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_PopisArtikala = value
            NotifyPropertyChanged("frmUnosNarudzbenice_PopisArtikala")
        End Set
    End Property
    ''' <summary>
    ''' PostoProdaneRobeURazdobljuOd and Postotak are separate texts. Nothing here combines them
    ''' into one caption or checks that either holds a number.
    ''' </summary>
    Property frmUnosNarudzbenice_PostoProdaneRobeURazdobljuOd As String
        Get
            Return _frmUnosNarudzbenice_PostoProdaneRobeURazdobljuOd
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_PostoProdaneRobeURazdobljuOd = value
            NotifyPropertyChanged("frmUnosNarudzbenice_PostoProdaneRobeURazdobljuOd")
        End Set
    End Property
    Property frmUnosNarudzbenice_Postotak As String
        Get
            Return _frmUnosNarudzbenice_Postotak
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_Postotak = value
            NotifyPropertyChanged("frmUnosNarudzbenice_Postotak")
        End Set
    End Property
    Property frmUnosNarudzbenice_TabText As String
        Get
            Return _frmUnosNarudzbenice_TabText
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_TabText = value
            NotifyPropertyChanged("frmUnosNarudzbenice_TabText")
        End Set
    End Property
    ''' <summary>
    ''' This chk-prefixed caption is independent of chkUcitavanjeDobavljacJeNabavljac above, with
    ''' its own field and its own notification name.
    ''' </summary>
    Property frmUnosNarudzbenice_chkUcitavanjeKolicinaNarudzbenica As String
        Get
            Return _frmUnosNarudzbenice_chkUcitavanjeKolicinaNarudzbenica
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_chkUcitavanjeKolicinaNarudzbenica = value
            NotifyPropertyChanged("frmUnosNarudzbenice_chkUcitavanjeKolicinaNarudzbenica")
        End Set
    End Property
    Property frmUnosNarudzbenice_UcitajArtikle As String
        Get
            Return _frmUnosNarudzbenice_UcitajArtikle
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_UcitajArtikle = value
            NotifyPropertyChanged("frmUnosNarudzbenice_UcitajArtikle")
        End Set
    End Property
    Property frmUnosNarudzbenice_UcitajRobuSamoPromet As String
        Get
            Return _frmUnosNarudzbenice_UcitajRobuSamoPromet
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_UcitajRobuSamoPromet = value
            NotifyPropertyChanged("frmUnosNarudzbenice_UcitajRobuSamoPromet")
        End Set
    End Property
    ''' <summary>
    ''' This is the last property of the partial class in this file. Like the others, its setter
    ''' never compares the old and new text, so every assignment raises PropertyChanged.
    ''' </summary>
    Property frmUnosNarudzbenice_UcitajSvuRobuNaSkladistu As String
        Get
            Return _frmUnosNarudzbenice_UcitajSvuRobuNaSkladistu
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_UcitajSvuRobuNaSkladistu = value
            NotifyPropertyChanged("frmUnosNarudzbenice_UcitajSvuRobuNaSkladistu")
        End Set
    End Property
End Class

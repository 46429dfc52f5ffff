Imports System.ComponentModel

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable

    ''' <summary>
    ''' Every caption property here follows one shape. The setter first stores the text in its
    ''' backing field, then raises a change notice carrying the property's own name. Bound screens
    ''' respond by calling the getter, so the field must already hold the new text when the notice
    ''' goes out. Reversing the two steps would leave controls showing the previous language.
    ''' </summary>
    Public Property frmIspisKnjiga_OdabirParametara As String
        Get
            ' Until a setter has run, this returns whatever the backing field was given at its
            ' declaration. Reading a caption before any language has been loaded therefore yields
            ' that initial value, not text from a language.
            Return _frmIspisKnjiga_OdabirParametara
        End Get
        Set(ByVal value As String)
            ' The old value is not compared before the notice is raised. Every assignment is
            ' announced, even of identical text, so loading the same language again still makes
            ' every bound control re-read its caption.
            _frmIspisKnjiga_OdabirParametara = value
            ' This literal must match the property name character for character, because bindings
            ' look the property up by that string. A rename that misses the literal compiles and
            ' runs, but the bound control silently stops following language changes.
            NotifyPropertyChanged("frmIspisKnjiga_OdabirParametara")
        End Set
    End Property

    ''' <summary>
    ''' The three frmIspisKnjigaPartneri_ captions that start here are independent. Each setter
    ''' writes one field and announces one name, so a language load has to assign all three before
    ''' all three bound controls show the new language.
    ''' </summary>
    Public Property frmIspisKnjigaPartneri_SamoNepodmireni As String
        Get
            ' A plain read of the field, with no suffix added. This differs from the _Dvotocka and
            ' _Tocka properties further down, whose getters build their text on every read.
            Return _frmIspisKnjigaPartneri_SamoNepodmireni
        End Get
        Set(ByVal value As String)
            ' An assignment of Nothing or an empty string is stored exactly as given. Nothing in
            ' this setter checks the text, so a missing translation shows up as a blank caption
            ' rather than an error.
            _frmIspisKnjigaPartneri_SamoNepodmireni = value
            ' One assignment raises one notice. Assigning the same text twice in a row therefore
            ' raises two identical notices, and bound controls re-read the caption both times.
            NotifyPropertyChanged("frmIspisKnjigaPartneri_SamoNepodmireni")
        End Set
    End Property

    ''' <summary>
    ''' Sits beside frmIspisKnjigaPartneri_SamoNepodmireni but shares no field with it. Changing
    ''' either caption leaves the other's displayed text unchanged.
    ''' </summary>
    Public Property frmIspisKnjigaPartneri_SamoPodmireni As String
        Get
            Return _frmIspisKnjigaPartneri_SamoPodmireni
        End Get
        Set(ByVal value As String)
            _frmIspisKnjigaPartneri_SamoPodmireni = value
            NotifyPropertyChanged("frmIspisKnjigaPartneri_SamoPodmireni")
        End Set
    End Property

    ''' <summary>
    ''' The third caption of the group. Like the other two it has no derived colon or export form,
    ''' so its notice name is the only string a binding can use to follow it.
    ''' </summary>
    Public Property frmIspisKnjigaPartneri_SviRacuni As String
        Get
            Return _frmIspisKnjigaPartneri_SviRacuni
        End Get
        Set(ByVal value As String)
            _frmIspisKnjigaPartneri_SviRacuni = value
            NotifyPropertyChanged("frmIspisKnjigaPartneri_SviRacuni")
        End Set
    End Property

    ''' <summary>
    ''' The frmJezici_ captions start here. Each has its own field and its own notice, and none is
    ''' computed from another, so a screen bound to several of them updates one control per
    ''' assignment as a language is loaded.
    ''' </summary>
    Public Property frmJezici_BrisiJezik As String
        Get
            Return _frmJezici_BrisiJezik
        End Get
        Set(ByVal value As String)
            _frmJezici_BrisiJezik = value
            NotifyPropertyChanged("frmJezici_BrisiJezik")
        End Set
    End Property

    ''' <summary>
    ''' A string caption like the rest, even though its name mentions a check box. The setter stores
    ''' text only and has no effect on any checked state.
    ''' </summary>
    Public Property frmJezici_chkOsnovni As String
        Get
            Return _frmJezici_chkOsnovni
        End Get
        Set(ByVal value As String)
            _frmJezici_chkOsnovni = value
            NotifyPropertyChanged("frmJezici_chkOsnovni")
        End Set
    End Property

    ''' <summary>
    ''' Stores caption text only. Nothing in this class calls an outside service or reacts to the
    ''' value beyond announcing the property name.
    ''' </summary>
    Public Property frmJezici_GoogleNazivJezika As String
        Get
            Return _frmJezici_GoogleNazivJezika
        End Get
        Set(ByVal value As String)
            _frmJezici_GoogleNazivJezika = value
            NotifyPropertyChanged("frmJezici_GoogleNazivJezika")
        End Set
    End Property

    ''' <summary>
    ''' The column-heading captions that follow hold text only. Whatever binds them to a grid column
    ''' has to name them by the exact strings passed to NotifyPropertyChanged.
    ''' </summary>
    Public Property frmJezici_KolonaOpisOpcije As String
        Get
            Return _frmJezici_KolonaOpisOpcije
        End Get
        Set(ByVal value As String)
            _frmJezici_KolonaOpisOpcije = value
            NotifyPropertyChanged("frmJezici_KolonaOpisOpcije")
        End Set
    End Property

    Public Property frmJezici_KolonaTekst As String
        Get
            Return _frmJezici_KolonaTekst
        End Get
        Set(ByVal value As String)
            _frmJezici_KolonaTekst = value
            NotifyPropertyChanged("frmJezici_KolonaTekst")
        End Set
    End Property

    ''' <summary>
    ''' frmJezici_Label1 and frmOdabirZiro_Label1 end in the same word but use different fields.
    ''' Assigning this one does not touch frmOdabirZiro_Label1 or its colon form.
    ''' </summary>
    Public Property frmJezici_Label1 As String
        Get
            Return _frmJezici_Label1
        End Get
        Set(ByVal value As String)
            _frmJezici_Label1 = value
            NotifyPropertyChanged("frmJezici_Label1")
        End Set
    End Property

    ''' <summary>
    ''' The link captions from here to frmJezici_lnkUrediJezik are set and announced one at a time.
    ''' Their order of assignment decides the order in which bound links redraw, nothing more.
    ''' </summary>
    Public Property frmJezici_lnkDodaj As String
        Get
            Return _frmJezici_lnkDodaj
        End Get
        Set(ByVal value As String)
            _frmJezici_lnkDodaj = value
            NotifyPropertyChanged("frmJezici_lnkDodaj")
        End Set
    End Property

    ''' <summary>
    ''' The spelling "lnkPromijenaPonisti" appears in the property name, its field and its notice
    ''' string. All three must stay identical for a binding to keep working.
    ''' </summary>
    Public Property frmJezici_lnkPromijenaPonisti As String
        Get
            Return _frmJezici_lnkPromijenaPonisti
        End Get
        Set(ByVal value As String)
            _frmJezici_lnkPromijenaPonisti = value
            NotifyPropertyChanged("frmJezici_lnkPromijenaPonisti")
        End Set
    End Property

    Public Property frmJezici_lnkUrediJezik As String
        Get
            Return _frmJezici_lnkUrediJezik
        End Get
        Set(ByVal value As String)
            _frmJezici_lnkUrediJezik = value
            NotifyPropertyChanged("frmJezici_lnkUrediJezik")
        End Set
    End Property

    ''' <summary>
    ''' Holds a caption, not the language's actual name. The setter stores any text and raises one
    ''' notice, with no lookup against other captions.
    ''' </summary>
    Public Property frmJezici_NazivJezika As String
        Get
            Return _frmJezici_NazivJezika
        End Get
        Set(ByVal value As String)
            _frmJezici_NazivJezika = value
            NotifyPropertyChanged("frmJezici_NazivJezika")
        End Set
    End Property

    Public Property frmJezici_PrevodGoogle As String
        Get
            Return _frmJezici_PrevodGoogle
        End Get
        Set(ByVal value As String)
            _frmJezici_PrevodGoogle = value
            NotifyPropertyChanged("frmJezici_PrevodGoogle")
        End Set
    End Property

    ''' <summary>
    ''' The frmMail_ group starts here. As in the groups above, every caption in it is a separate
    ''' field with a separate notice, so no mail caption refreshes another.
    ''' </summary>
    Public Property frmMail_btnSaljiPoruku As String
        Get
            Return _frmMail_btnSaljiPoruku
        End Get
        Set(ByVal value As String)
            _frmMail_btnSaljiPoruku = value
            NotifyPropertyChanged("frmMail_btnSaljiPoruku")
        End Set
    End Property

    ''' <summary>
    ''' The KolonaMailAdresa, KolonaNaslov, KolonaNaziv and KolonaPoruka headings are four unrelated
    ''' strings. Changing one heading leaves the others as they were.
    ''' </summary>
    Public Property frmMail_KolonaMailAdresa As String
        Get
            Return _frmMail_KolonaMailAdresa
        End Get
        Set(ByVal value As String)
            _frmMail_KolonaMailAdresa = value
            NotifyPropertyChanged("frmMail_KolonaMailAdresa")
        End Set
    End Property

    Public Property frmMail_KolonaNaslov As String
        Get
            Return _frmMail_KolonaNaslov
        End Get
        Set(ByVal value As String)
            _frmMail_KolonaNaslov = value
            NotifyPropertyChanged("frmMail_KolonaNaslov")
        End Set
    End Property

    Public Property frmMail_KolonaNaziv As String
        Get
            Return _frmMail_KolonaNaziv
        End Get
        Set(ByVal value As String)
            _frmMail_KolonaNaziv = value
            NotifyPropertyChanged("frmMail_KolonaNaziv")
        End Set
    End Property

    Public Property frmMail_KolonaPoruka As String
        Get
            Return _frmMail_KolonaPoruka
        End Get
        Set(ByVal value As String)
            _frmMail_KolonaPoruka = value
            NotifyPropertyChanged("frmMail_KolonaPoruka")
        End Set
    End Property

    ''' <summary>
    ''' Kopija and NevidljivaKopija are two separate captions with two fields. The setter of one
    ''' raises no notice for the other.
    ''' </summary>
    Public Property frmMail_Kopija As String
        Get
            Return _frmMail_Kopija
        End Get
        Set(ByVal value As String)
            _frmMail_Kopija = value
            NotifyPropertyChanged("frmMail_Kopija")
        End Set
    End Property

    ''' <summary>
    ''' Makni and Uzmi further down are independent captions. Neither is derived from the other, so
    ''' both need text in every language that is loaded.
    ''' </summary>
    Public Property frmMail_Makni As String
        Get
            Return _frmMail_Makni
        End Get
        Set(ByVal value As String)
            _frmMail_Makni = value
            NotifyPropertyChanged("frmMail_Makni")
        End Set
    End Property

    Public Property frmMail_NaslovPoruke As String
        Get
            Return _frmMail_NaslovPoruke
        End Get
        Set(ByVal value As String)
            _frmMail_NaslovPoruke = value
            NotifyPropertyChanged("frmMail_NaslovPoruke")
        End Set
    End Property

    Public Property frmMail_NevidljivaKopija As String
        Get
            Return _frmMail_NevidljivaKopija
        End Get
        Set(ByVal value As String)
            _frmMail_NevidljivaKopija = value
            NotifyPropertyChanged("frmMail_NevidljivaKopija")
        End Set
    End Property

    ''' <summary>
    ''' Another caption stored verbatim. No trimming, case change or suffix is applied on the way in
    ''' or out.
    ''' </summary>
    Public Property frmMail_Primatelj As String
        Get
            Return _frmMail_Primatelj
        End Get
        Set(ByVal value As String)
            _frmMail_Primatelj = value
            NotifyPropertyChanged("frmMail_Primatelj")
        End Set
    End Property

    Public Property frmMail_Privitak As String
        Get
            Return _frmMail_Privitak
        End Get
        Set(ByVal value As String)
            _frmMail_Privitak = value
            NotifyPropertyChanged("frmMail_Privitak")
        End Set
    End Property

    ''' <summary>
    ''' The name is written in capitals in both the property and its notice literal.
    ''' frmPlaner_Sakrij further down is a different property with its own field, so a binding must
    ''' name the exact one it wants.
    ''' </summary>
    Public Property frmMail_SAKRIJ As String
        Get
            Return _frmMail_SAKRIJ
        End Get
        Set(ByVal value As String)
            _frmMail_SAKRIJ = value
            NotifyPropertyChanged("frmMail_SAKRIJ")
        End Set
    End Property

    Public Property frmMail_TekstPoruke As String
        Get
            Return _frmMail_TekstPoruke
        End Get
        Set(ByVal value As String)
            _frmMail_TekstPoruke = value
            NotifyPropertyChanged("frmMail_TekstPoruke")
        End Set
    End Property

    ''' <summary>
    ''' Trazi is stored and announced like every other mail caption here. There is no search
    ''' behaviour in this class, only the caption text.
    ''' </summary>
    Public Property frmMail_Trazi As String
        Get
            Return _frmMail_Trazi
        End Get
        Set(ByVal value As String)
            _frmMail_Trazi = value
            NotifyPropertyChanged("frmMail_Trazi")
        End Set
    End Property

    Public Property frmMail_Uzmi As String
        Get
            Return _frmMail_Uzmi
        End Get
        Set(ByVal value As String)
            _frmMail_Uzmi = value
            NotifyPropertyChanged("frmMail_Uzmi")
        End Set
    End Property

    ''' <summary>
    ''' Held like any other caption. Whether it reaches a window title depends on what binds to or
    ''' copies this property, and nothing in this class does that.
    ''' </summary>
    Public Property frmMail_WindowText As String
        Get
            Return _frmMail_WindowText
        End Get
        Set(ByVal value As String)
            _frmMail_WindowText = value
            NotifyPropertyChanged("frmMail_WindowText")
        End Set
    End Property

    ''' <summary>
    ''' The frmNarudzbenice_ group starts here. btnSpremi here, frmPonude_btnSpremi and
    ''' frmOtpremnice_tBtnSpremi are three separate captions, so translating one save caption leaves
    ''' the others untouched.
    ''' </summary>
    Public Property frmNarudzbenice_btnSpremi As String
        Get
            Return _frmNarudzbenice_btnSpremi
        End Get
        Set(ByVal value As String)
            _frmNarudzbenice_btnSpremi = value
            NotifyPropertyChanged("frmNarudzbenice_btnSpremi")
        End Set
    End Property

    ''' <summary>
    ''' tMnNova, tMnNovaIno, tMnNovaLike and tMnNovaInoLike share a stem but none is built from
    ''' another. Each needs its own text in every language, unlike the _Dvotocka properties that
    ''' derive theirs.
    ''' </summary>
    Public Property frmNarudzbenice_tMnNova As String
        Get
            Return _frmNarudzbenice_tMnNova
        End Get
        Set(ByVal value As String)
            _frmNarudzbenice_tMnNova = value
            NotifyPropertyChanged("frmNarudzbenice_tMnNova")
        End Set
    End Property

    Public Property frmNarudzbenice_tMnNovaIno As String
        Get
            Return _frmNarudzbenice_tMnNovaIno
        End Get
        Set(ByVal value As String)
            _frmNarudzbenice_tMnNovaIno = value
            NotifyPropertyChanged("frmNarudzbenice_tMnNovaIno")
        End Set
    End Property

    Public Property frmNarudzbenice_tMnNovaInoLike As String
        Get
            Return _frmNarudzbenice_tMnNovaInoLike
        End Get
        Set(ByVal value As String)
            _frmNarudzbenice_tMnNovaInoLike = value
            NotifyPropertyChanged("frmNarudzbenice_tMnNovaInoLike")
        End Set
    End Property

    Public Property frmNarudzbenice_tMnNovaLike As String
        Get
            Return _frmNarudzbenice_tMnNovaLike
        End Get
        Set(ByVal value As String)
            _frmNarudzbenice_tMnNovaLike = value
            NotifyPropertyChanged("frmNarudzbenice_tMnNovaLike")
        End Set
    End Property

    ''' <summary>
    ''' frmPonude_tMnPrenosDostavnica further down has the same ending but a different field. Both
    ''' have to be assigned separately when a language is loaded.
    ''' </summary>
    Public Property frmNarudzbenice_tMnPrenosDostavnica As String
        Get
            Return _frmNarudzbenice_tMnPrenosDostavnica
        End Get
        Set(ByVal value As String)
            _frmNarudzbenice_tMnPrenosDostavnica = value
            NotifyPropertyChanged("frmNarudzbenice_tMnPrenosDostavnica")
        End Set
    End Property

    ''' <summary>
    ''' The frmNormativi_ captions start here, with the same store-then-notify setter shape and no
    ''' derived forms.
    ''' </summary>
    Public Property frmNormativi_dokNormativ As String
        Get
            Return _frmNormativi_dokNormativ
        End Get
        Set(ByVal value As String)
            _frmNormativi_dokNormativ = value
            NotifyPropertyChanged("frmNormativi_dokNormativ")
        End Set
    End Property

    ''' <summary>
    ''' This file holds _TabText captions for frmNormativi, frmOstalo, frmOtpremnice, frmPonude,
    ''' frmPovratKupci and frmPredlozakPonude. Each is a separate field with a separate notice, so
    ''' one screen's tab text can change without affecting another's.
    ''' </summary>
    Public Property frmNormativi_TabText As String
        Get
            Return _frmNormativi_TabText
        End Get
        Set(ByVal value As String)
            _frmNormativi_TabText = value
            NotifyPropertyChanged("frmNormativi_TabText")
        End Set
    End Property

    Public Property frmNormativi_tBtnNoviNormativ As String
        Get
            Return _frmNormativi_tBtnNoviNormativ
        End Get
        Set(ByVal value As String)
            _frmNormativi_tBtnNoviNormativ = value
            NotifyPropertyChanged("frmNormativi_tBtnNoviNormativ")
        End Set
    End Property

    ''' <summary>
    ''' Base caption of a pair. This setter is the one place where the pair's text is written, and
    ''' it announces both names, so controls bound to the plain or the colon form update together.
    ''' </summary>
    Public Property frmOdabirZiro_Label1 As String
        Get
            Return _frmOdabirZiro_Label1
        End Get
        Set(ByVal value As String)
            _frmOdabirZiro_Label1 = value
            NotifyPropertyChanged("frmOdabirZiro_Label1")
            ' frmOdabirZiro_Label1_Dvotocka reads the same field, so it is announced here as well.
            ' Without this second notice, screens bound to the colon form would keep the previous
            ' language's text after a switch, while the plain label would change.
            NotifyPropertyChanged("frmOdabirZiro_Label1_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Colon form of frmOdabirZiro_Label1. A stored "Account" reads as "Account :". The setter is
    ''' empty, so assignments compile and run but change nothing. Its change notice comes only from
    ''' the base property's setter.
    ''' </summary>
    Public Property frmOdabirZiro_Label1_Dvotocka As String
        Get
            ' The getter adds the suffix on every read, so the colon form never goes out of step
            ' with the stored label.
            Return _frmOdabirZiro_Label1 & " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Label2 is declared before Label1. The order of declaration has no effect here, because
    ''' bindings and notices find each caption by its name string.
    ''' </summary>
    Public Property frmOpomene_Label2 As String
        Get
            Return _frmOpomene_Label2
        End Get
        Set(ByVal value As String)
            _frmOpomene_Label2 = value
            NotifyPropertyChanged("frmOpomene_Label2")
        End Set
    End Property

    ''' <summary>
    ''' An independent caption. frmOpomene_Label1 shares nothing with frmJezici_Label1 or
    ''' frmOdabirZiro_Label1 apart from the trailing word.
    ''' </summary>
    Public Property frmOpomene_Label1 As String
        Get
            Return _frmOpomene_Label1
        End Get
        Set(ByVal value As String)
            _frmOpomene_Label1 = value
            NotifyPropertyChanged("frmOpomene_Label1")
        End Set
    End Property

    Public Property frmOpomene_Label3 As String
        Get
            Return _frmOpomene_Label3
        End Get
        Set(ByVal value As String)
            _frmOpomene_Label3 = value
            NotifyPropertyChanged("frmOpomene_Label3")
        End Set
    End Property

    ''' <summary>
    ''' Label5 sits next to Lable4, and the two use different spellings of the middle word. A
    ''' binding written with the usual spelling for the fourth label will not match any property in
    ''' this class.
    ''' </summary>
    Public Property frmOpomene_Label5 As String
        Get
            Return _frmOpomene_Label5
        End Get
        Set(ByVal value As String)
            _frmOpomene_Label5 = value
            NotifyPropertyChanged("frmOpomene_Label5")
        End Set
    End Property

    Public Property frmOpomene_Lable4 As String
        Get
            Return _frmOpomene_Lable4
        End Get
        Set(ByVal value As String)
            _frmOpomene_Lable4 = value
            ' The property name and its notice string both use the spelling "Lable4". A binding to
            ' this caption has to use exactly that spelling, and both places must change together
            ' if it is ever renamed.
            NotifyPropertyChanged("frmOpomene_Lable4")
        End Set
    End Property

    ''' <summary>
    ''' The last frmOpomene_ caption. It is stored and announced on its own, with no derived form.
    ''' </summary>
    Public Property frmOpomene_Salji As String
        Get
            Return _frmOpomene_Salji
        End Get
        Set(ByVal value As String)
            _frmOpomene_Salji = value
            NotifyPropertyChanged("frmOpomene_Salji")
        End Set
    End Property

    ''' <summary>
    ''' The frmOstalo_ group starts here. Its only derived caption is the colon form of
    ''' frmOstalo_NazivPoreza. Every other caption in the group reads its field directly.
    ''' </summary>
    Public Property frmOstalo_Grupe As String
        Get
            Return _frmOstalo_Grupe
        End Get
        Set(ByVal value As String)
            _frmOstalo_Grupe = value
            NotifyPropertyChanged("frmOstalo_Grupe")
        End Set
    End Property

    ''' <summary>
    ''' Grupe, Mjere, Porezi and Skladista are separate captions from the Naziv... captions that
    ''' follow. Assigning a Naziv... caption does not refresh the plural caption next to it.
    ''' </summary>
    Public Property frmOstalo_Mjere As String
        Get
            Return _frmOstalo_Mjere
        End Get
        Set(ByVal value As String)
            _frmOstalo_Mjere = value
            NotifyPropertyChanged("frmOstalo_Mjere")
        End Set
    End Property

    Public Property frmOstalo_NaciniPlacanja As String
        Get
            Return _frmOstalo_NaciniPlacanja
        End Get
        Set(ByVal value As String)
            _frmOstalo_NaciniPlacanja = value
            NotifyPropertyChanged("frmOstalo_NaciniPlacanja")
        End Set
    End Property

    Public Property frmOstalo_NazivGrupeArtikala As String
        Get
            Return _frmOstalo_NazivGrupeArtikala
        End Get
        Set(ByVal value As String)
            _frmOstalo_NazivGrupeArtikala = value
            NotifyPropertyChanged("frmOstalo_NazivGrupeArtikala")
        End Set
    End Property

    ''' <summary>
    ''' Stored verbatim. Unlike frmOstalo_NazivPoreza, this name caption has no colon form, so its
    ''' setter raises a single notice.
    ''' </summary>
    Public Property frmOstalo_NazivMjerneJedinice As String
        Get
            Return _frmOstalo_NazivMjerneJedinice
        End Get
        Set(ByVal value As String)
            _frmOstalo_NazivMjerneJedinice = value
            NotifyPropertyChanged("frmOstalo_NazivMjerneJedinice")
        End Set
    End Property

    ''' <summary>
    ''' One assignment here raises two notices, first the plain name and then the colon name.
    ''' Handlers that count notices will see two for a single language change of this caption.
    ''' </summary>
    Public Property frmOstalo_NazivPoreza As String
        Get
            Return _frmOstalo_NazivPoreza
        End Get
        Set(ByVal value As String)
            _frmOstalo_NazivPoreza = value
            NotifyPropertyChanged("frmOstalo_NazivPoreza")
            ' frmOstalo_NazivPoreza_Dvotocka is built from this same field, so its notice has to
            ' go out together with this one. Both notices are raised only after the field is
            ' written.
            NotifyPropertyChanged("frmOstalo_NazivPoreza_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Colon form of the tax-name caption: stored "Tax" reads as "Tax :". Whatever is assigned here
    ''' is lost. The displayed text changes only through frmOstalo_NazivPoreza.
    ''' </summary>
    Public Property frmOstalo_NazivPoreza_Dvotocka As String
        Get
            ' Computed on each read from the tax-name field, so the colon form cannot hold text of
            ' its own that differs from the base caption.
            Return _frmOstalo_NazivPoreza & " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' A single-notice setter, even though it sits right after the tax-name pair. No derived
    ''' caption reads this field.
    ''' </summary>
    Public Property frmOstalo_NazivSkladista As String
        Get
            Return _frmOstalo_NazivSkladista
        End Get
        Set(ByVal value As String)
            _frmOstalo_NazivSkladista = value
            NotifyPropertyChanged("frmOstalo_NazivSkladista")
        End Set
    End Property

    Public Property frmOstalo_Porezi As String
        Get
            Return _frmOstalo_Porezi
        End Get
        Set(ByVal value As String)
            _frmOstalo_Porezi = value
            NotifyPropertyChanged("frmOstalo_Porezi")
        End Set
    End Property

    Public Property frmOstalo_Skladista As String
        Get
            Return _frmOstalo_Skladista
        End Get
        Set(ByVal value As String)
            _frmOstalo_Skladista = value
            NotifyPropertyChanged("frmOstalo_Skladista")
        End Set
    End Property

    ''' <summary>
    ''' A String like every property here, so any text, including an empty string or Nothing, is
    ''' stored and announced as given. Nothing parses or range-checks it as a number.
    ''' </summary>
    Public Property frmOstalo_Stopa As String
        Get
            Return _frmOstalo_Stopa
        End Get
        Set(ByVal value As String)
            _frmOstalo_Stopa = value
            NotifyPropertyChanged("frmOstalo_Stopa")
        End Set
    End Property

    ''' <summary>
    ''' The tab caption for this group. It shares no field with the other _TabText properties in
    ''' this file.
    ''' </summary>
    Public Property frmOstalo_TabText As String
        Get
            Return _frmOstalo_TabText
        End Get
        Set(ByVal value As String)
            _frmOstalo_TabText = value
            NotifyPropertyChanged("frmOstalo_TabText")
        End Set
    End Property

    ''' <summary>
    ''' DostavljaciLink and DostavljaciImeDostavljac are two unrelated captions. Assigning one
    ''' raises no notice for the other.
    ''' </summary>
    Public Property frmOstalo_DostavljaciLink As String
        Get
            Return _frmOstalo_DostavljaciLink
        End Get
        Set(ByVal value As String)
            _frmOstalo_DostavljaciLink = value
            NotifyPropertyChanged("frmOstalo_DostavljaciLink")
        End Set
    End Property

    Public Property frmOstalo_DostavljaciImeDostavljac As String
        Get
            Return _frmOstalo_DostavljaciImeDostavljac
        End Get
        Set(ByVal value As String)
            _frmOstalo_DostavljaciImeDostavljac = value
            NotifyPropertyChanged("frmOstalo_DostavljaciImeDostavljac")
        End Set
    End Property

    ''' <summary>
    ''' The frmOtpremnice_ captions start here. The button captions tBtnSpremi, tBtnUnos and
    ''' tBtnURacun each hold their own text.
    ''' </summary>
    Public Property frmOtpremnice_TabText As String
        Get
            Return _frmOtpremnice_TabText
        End Get
        Set(ByVal value As String)
            _frmOtpremnice_TabText = value
            NotifyPropertyChanged("frmOtpremnice_TabText")
        End Set
    End Property

    Public Property frmOtpremnice_tBtnSpremi As String
        Get
            Return _frmOtpremnice_tBtnSpremi
        End Get
        Set(ByVal value As String)
            _frmOtpremnice_tBtnSpremi = value
            NotifyPropertyChanged("frmOtpremnice_tBtnSpremi")
        End Set
    End Property

    Public Property frmOtpremnice_tBtnUnos As String
        Get
            Return _frmOtpremnice_tBtnUnos
        End Get
        Set(ByVal value As String)
            _frmOtpremnice_tBtnUnos = value
            NotifyPropertyChanged("frmOtpremnice_tBtnUnos")
        End Set
    End Property

    Public Property frmOtpremnice_tBtnURacun As String
        Get
            Return _frmOtpremnice_tBtnURacun
        End Get
        Set(ByVal value As String)
            _frmOtpremnice_tBtnURacun = value
            NotifyPropertyChanged("frmOtpremnice_tBtnURacun")
        End Set
    End Property

    ''' <summary>
    ''' A menu caption stored and announced once per assignment, with no derived variants.
    ''' </summary>
    Public Property frmOtpremnice_tMnDostavniceArtikli As String
        Get
            Return _frmOtpremnice_tMnDostavniceArtikli
        End Get
        Set(ByVal value As String)
            _frmOtpremnice_tMnDostavniceArtikli = value
            NotifyPropertyChanged("frmOtpremnice_tMnDostavniceArtikli")
        End Set
    End Property

    ''' <summary>
    ''' The frmPartneri_ group starts here. Only frmPartneri_PopisPartnera feeds derived captions.
    ''' The others read their fields directly.
    ''' </summary>
    Public Property frmPartneri_BrisanjeOznacenih As String
        Get
            Return _frmPartneri_BrisanjeOznacenih
        End Get
        Set(ByVal value As String)
            _frmPartneri_BrisanjeOznacenih = value
            NotifyPropertyChanged("frmPartneri_BrisanjeOznacenih")
        End Set
    End Property

    ''' <summary>
    ''' DetaljniPrikaz and TablicniPrikaz further down are separate captions. Switching one does not
    ''' notify bindings to the other.
    ''' </summary>
    Public Property frmPartneri_DetaljniPrikaz As String
        Get
            Return _frmPartneri_DetaljniPrikaz
        End Get
        Set(ByVal value As String)
            _frmPartneri_DetaljniPrikaz = value
            NotifyPropertyChanged("frmPartneri_DetaljniPrikaz")
        End Set
    End Property

    ''' <summary>
    ''' Kontakti and KontaktIme are distinct properties with distinct fields and notices, despite
    ''' the shared stem.
    ''' </summary>
    Public Property frmPartneri_Kontakti As String
        Get
            Return _frmPartneri_Kontakti
        End Get
        Set(ByVal value As String)
            _frmPartneri_Kontakti = value
            NotifyPropertyChanged("frmPartneri_Kontakti")
        End Set
    End Property

    Public Property frmPartneri_KontaktIme As String
        Get
            Return _frmPartneri_KontaktIme
        End Get
        Set(ByVal value As String)
            _frmPartneri_KontaktIme = value
            NotifyPropertyChanged("frmPartneri_KontaktIme")
        End Set
    End Property

    Public Property frmPartneri_NazivSadrzi As String
        Get
            Return _frmPartneri_NazivSadrzi
        End Get
        Set(ByVal value As String)
            _frmPartneri_NazivSadrzi = value
            NotifyPropertyChanged("frmPartneri_NazivSadrzi")
        End Set
    End Property

    Public Property frmPartneri_PopisPartnera As String
        Get
            Return _frmPartneri_PopisPartnera
        End Get
        Set(ByVal value As String)
            ' The partner-list title is the source for the PDF, Excel and Word export captions,
            ' which add fixed suffixes to this field when they are read, so their names are raised
            ' too.
            _frmPartneri_PopisPartnera = value
            ' The four notices go out in this order, with the base title first. Every getter they
            ' trigger reads the field written just above, so all four bound controls show the new
            ' title, not the old one.
            NotifyPropertyChanged("frmPartneri_PopisPartnera")
            NotifyPropertyChanged("frmPartneri_PopisPartnera_PDF")
            NotifyPropertyChanged("frmPartneri_PopisPartnera_Excel")
            NotifyPropertyChanged("frmPartneri_PopisPartnera_Word")
        End Set
    End Property

    ''' <summary>
    ''' Export caption built from the partner-list title: a title of "Partners" reads as "Partners
    ''' -&gt; PDF". It stores nothing, and assigning to it has no effect.
    ''' </summary>
    Public Property frmPartneri_PopisPartnera_PDF As String
        Get
            ' The arrow and the format word are fixed literals, not translated captions. Only the
            ' text before " -> " changes with the language, so a title of "Partneri" gives
            ' "Partneri -> PDF" in every language.
            Return _frmPartneri_PopisPartnera & " -> PDF"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Same base title as the PDF caption, with " -&gt; Excel" appended. Only the suffix differs
    ''' between the three export captions.
    ''' </summary>
    Public Property frmPartneri_PopisPartnera_Excel As String
        Get
            ' Reads the same field as the PDF form. A title of "Partneri" gives "Partneri ->
            ' Excel", and the notice that refreshes it comes from the base title's setter.
            Return _frmPartneri_PopisPartnera & " -> Excel"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Same base title again, with " -&gt; Word" appended. An unset title still gives " -&gt;
    ''' Word", since &amp; turns Nothing into an empty string.
    ''' </summary>
    Public Property frmPartneri_PopisPartnera_Word As String
        Get
            ' The last of the three export forms. Its notice comes from the base setter, not from
            ' this empty setter.
            Return _frmPartneri_PopisPartnera & " -> Word"
        End Get
        Set(ByVal value As String)
        End Set
    End Property


    ''' <summary>
    ''' A plain caption with no link to the partner-list title or its export forms.
    ''' </summary>
    Public Property frmPartneri_TablicniPrikaz As String
        Get
            Return _frmPartneri_TablicniPrikaz
        End Get
        Set(ByVal value As String)
            _frmPartneri_TablicniPrikaz = value
            NotifyPropertyChanged("frmPartneri_TablicniPrikaz")
        End Set
    End Property

    ''' <summary>
    ''' The frmPlaner_ group starts here. Its captions have no derived forms, so each assignment
    ''' raises exactly one notice.
    ''' </summary>
    Public Property frmPlaner_BrisiDogadjaj As String
        Get
            Return _frmPlaner_BrisiDogadjaj
        End Get
        Set(ByVal value As String)
            _frmPlaner_BrisiDogadjaj = value
            NotifyPropertyChanged("frmPlaner_BrisiDogadjaj")
        End Set
    End Property

    Public Property frmPlaner_lnkSinkroniziraj As String
        Get
            Return _frmPlaner_lnkSinkroniziraj
        End Get
        Set(ByVal value As String)
            _frmPlaner_lnkSinkroniziraj = value
            NotifyPropertyChanged("frmPlaner_lnkSinkroniziraj")
        End Set
    End Property

    ''' <summary>
    ''' Minuta and Sat are caption strings, not time values. Nothing converts or validates them.
    ''' </summary>
    Public Property frmPlaner_Minuta As String
        Get
            Return _frmPlaner_Minuta
        End Get
        Set(ByVal value As String)
            _frmPlaner_Minuta = value
            NotifyPropertyChanged("frmPlaner_Minuta")
        End Set
    End Property

    ''' <summary>
    ''' frmPlaner_Sakrij is a different property from frmMail_SAKRIJ, with its own field. Each has
    ''' to be assigned separately.
    ''' </summary>
    Public Property frmPlaner_Sakrij As String
        Get
            Return _frmPlaner_Sakrij
        End Get
        Set(ByVal value As String)
            _frmPlaner_Sakrij = value
            NotifyPropertyChanged("frmPlaner_Sakrij")
        End Set
    End Property

    Public Property frmPlaner_Sat As String
        Get
            Return _frmPlaner_Sat
        End Get
        Set(ByVal value As String)
            _frmPlaner_Sat = value
            NotifyPropertyChanged("frmPlaner_Sat")
        End Set
    End Property

    ''' <summary>
    ''' Sinkronizacija and lnkSinkroniziraj are two independent captions. Changing one leaves the
    ''' other showing its previous text.
    ''' </summary>
    Public Property frmPlaner_Sinkronizacija As String
        Get
            Return _frmPlaner_Sinkronizacija
        End Get
        Set(ByVal value As String)
            _frmPlaner_Sinkronizacija = value
            NotifyPropertyChanged("frmPlaner_Sinkronizacija")
        End Set
    End Property

    Public Property frmPlaner_UrediTekst As String
        Get
            Return _frmPlaner_UrediTekst
        End Get
        Set(ByVal value As String)
            _frmPlaner_UrediTekst = value
            NotifyPropertyChanged("frmPlaner_UrediTekst")
        End Set
    End Property

    Public Property frmPlaner_VremenskiPeriod As String
        Get
            Return _frmPlaner_VremenskiPeriod
        End Get
        Set(ByVal value As String)
            _frmPlaner_VremenskiPeriod = value
            NotifyPropertyChanged("frmPlaner_VremenskiPeriod")
        End Set
    End Property

    ''' <summary>
    ''' The frmPonude_ group starts here. btnNovi, NoviInoLike, tMnNoviIno and tMnNoviLike share
    ''' stems but are not built from each other.
    ''' </summary>
    Public Property frmPonude_btnNovi As String
        Get
            Return _frmPonude_btnNovi
        End Get
        Set(ByVal value As String)
            _frmPonude_btnNovi = value
            NotifyPropertyChanged("frmPonude_btnNovi")
        End Set
    End Property

    Public Property frmPonude_btnSpremi As String
        Get
            Return _frmPonude_btnSpremi
        End Get
        Set(ByVal value As String)
            _frmPonude_btnSpremi = value
            NotifyPropertyChanged("frmPonude_btnSpremi")
        End Set
    End Property

    Public Property frmPonude_NoviInoLike As String
        Get
            Return _frmPonude_NoviInoLike
        End Get
        Set(ByVal value As String)
            _frmPonude_NoviInoLike = value
            NotifyPropertyChanged("frmPonude_NoviInoLike")
        End Set
    End Property

    Public Property frmPonude_TabText As String
        Get
            Return _frmPonude_TabText
        End Get
        Set(ByVal value As String)
            _frmPonude_TabText = value
            NotifyPropertyChanged("frmPonude_TabText")
        End Set
    End Property

    ''' <summary>
    ''' The capital N in "tMNInozemna" is part of the name in both the property and its notice
    ''' literal, and must be matched exactly by any binding.
    ''' </summary>
    Public Property frmPonude_tMNInozemna As String
        Get
            Return _frmPonude_tMNInozemna
        End Get
        Set(ByVal value As String)
            _frmPonude_tMNInozemna = value
            NotifyPropertyChanged("frmPonude_tMNInozemna")
        End Set
    End Property

    Public Property frmPonude_tMnNoviIno As String
        Get
            Return _frmPonude_tMnNoviIno
        End Get
        Set(ByVal value As String)
            _frmPonude_tMnNoviIno = value
            NotifyPropertyChanged("frmPonude_tMnNoviIno")
        End Set
    End Property

    Public Property frmPonude_tMnNoviLike As String
        Get
            Return _frmPonude_tMnNoviLike
        End Get
        Set(ByVal value As String)
            _frmPonude_tMnNoviLike = value
            NotifyPropertyChanged("frmPonude_tMnNoviLike")
        End Set
    End Property

    Public Property frmPonude_tMnPrenosDostavnica As String
        Get
            Return _frmPonude_tMnPrenosDostavnica
        End Get
        Set(ByVal value As String)
            _frmPonude_tMnPrenosDostavnica = value
            NotifyPropertyChanged("frmPonude_tMnPrenosDostavnica")
        End Set
    End Property

    ''' <summary>
    ''' The frmPovratDobavljaci_ captions start here. IznosNabave and IznosProdaja are label texts
    ''' only, and no amounts are held or computed here.
    ''' </summary>
    Public Property frmPovratDobavljaci_IznosNabave As String
        Get
            Return _frmPovratDobavljaci_IznosNabave
        End Get
        Set(ByVal value As String)
            _frmPovratDobavljaci_IznosNabave = value
            NotifyPropertyChanged("frmPovratDobavljaci_IznosNabave")
        End Set
    End Property

    Public Property frmPovratDobavljaci_IznosProdaja As String
        Get
            Return _frmPovratDobavljaci_IznosProdaja
        End Get
        Set(ByVal value As String)
            _frmPovratDobavljaci_IznosProdaja = value
            NotifyPropertyChanged("frmPovratDobavljaci_IznosProdaja")
        End Set
    End Property

    Public Property frmPovratDobavljaci_NovaPovratnica As String
        Get
            Return _frmPovratDobavljaci_NovaPovratnica
        End Get
        Set(ByVal value As String)
            _frmPovratDobavljaci_NovaPovratnica = value
            NotifyPropertyChanged("frmPovratDobavljaci_NovaPovratnica")
        End Set
    End Property

    Public Property frmPovratDobavljaci_tBtnSpremi As String
        Get
            Return _frmPovratDobavljaci_tBtnSpremi
        End Get
        Set(ByVal value As String)
            _frmPovratDobavljaci_tBtnSpremi = value
            NotifyPropertyChanged("frmPovratDobavljaci_tBtnSpremi")
        End Set
    End Property

    ''' <summary>
    ''' The frmPovratKupci_ group starts here, with independent captions and single notices.
    ''' </summary>
    Public Property frmPovratKupci_NabavneCijene As String
        Get
            Return _frmPovratKupci_NabavneCijene
        End Get
        Set(ByVal value As String)
            _frmPovratKupci_NabavneCijene = value
            NotifyPropertyChanged("frmPovratKupci_NabavneCijene")
        End Set
    End Property

    Public Property frmPovratKupci_TabText As String
        Get
            Return _frmPovratKupci_TabText
        End Get
        Set(ByVal value As String)
            _frmPovratKupci_TabText = value
            NotifyPropertyChanged("frmPovratKupci_TabText")
        End Set
    End Property

    Public Property frmPovratKupci_TemeljniDokument As String
        Get
            Return _frmPovratKupci_TemeljniDokument
        End Get
        Set(ByVal value As String)
            _frmPovratKupci_TemeljniDokument = value
            NotifyPropertyChanged("frmPovratKupci_TemeljniDokument")
        End Set
    End Property

    ''' <summary>
    ''' The only caption for this screen in this file. Its setter follows the same store-then-notify
    ''' order.
    ''' </summary>
    Public Property frmPredlozakPonude_TabText As String
        Get
            Return _frmPredlozakPonude_TabText
        End Get
        Set(ByVal value As String)
            _frmPredlozakPonude_TabText = value
            NotifyPropertyChanged("frmPredlozakPonude_TabText")
        End Set
    End Property

    ''' <summary>
    ''' Svakih and Svakog are two separate captions that differ by one word ending. Each needs its
    ''' own text and has its own notice.
    ''' </summary>
    Public Property frmProdajaPeriodicni_Svakih As String
        Get
            Return _frmProdajaPeriodicni_Svakih
        End Get
        Set(ByVal value As String)
            _frmProdajaPeriodicni_Svakih = value
            NotifyPropertyChanged("frmProdajaPeriodicni_Svakih")
        End Set
    End Property

    Public Property frmProdajaPeriodicni_Svakog As String
        Get
            Return _frmProdajaPeriodicni_Svakog
        End Get
        Set(ByVal value As String)
            _frmProdajaPeriodicni_Svakog = value
            NotifyPropertyChanged("frmProdajaPeriodicni_Svakog")
        End Set
    End Property

    ''' <summary>
    ''' Aktivan and Aktivna just below are distinct properties with distinct fields. Assigning one
    ''' does not update controls bound to the other.
    ''' </summary>
    Public Property frmProdajaRate_Aktivan As String
        Get
            Return _frmProdajaRate_Aktivan
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Aktivan = value
            NotifyPropertyChanged("frmProdajaRate_Aktivan")
        End Set
    End Property

    Public Property frmProdajaRate_Aktivna As String
        Get
            Return _frmProdajaRate_Aktivna
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Aktivna = value
            NotifyPropertyChanged("frmProdajaRate_Aktivna")
        End Set
    End Property

    ''' <summary>
    ''' The spelling "Bekonacno" is used in the property name, the field and the notice literal
    ''' alike. Any binding must use it unchanged.
    ''' </summary>
    Public Property frmProdajaRate_Bekonacno As String
        Get
            Return _frmProdajaRate_Bekonacno
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Bekonacno = value
            NotifyPropertyChanged("frmProdajaRate_Bekonacno")
        End Set
    End Property

    Public Property frmProdajaRate_BrojIzvrsavanja As String
        Get
            Return _frmProdajaRate_BrojIzvrsavanja
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_BrojIzvrsavanja = value
            NotifyPropertyChanged("frmProdajaRate_BrojIzvrsavanja")
        End Set
    End Property

    ''' <summary>
    ''' Base text for frmProdajaRate_BrojRata_Dvotocka. Because this setter announces only its own
    ''' name, a screen bound to the colon form needs a separate assignment to the colon property to
    ''' show new text.
    ''' </summary>
    Public Property frmProdajaRate_BrojRata As String
        Get
            Return _frmProdajaRate_BrojRata
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_BrojRata = value
            ' frmProdajaRate_BrojRata_Dvotocka reads this field. Its own notice is raised only
            ' when something assigns to that colon property.
            NotifyPropertyChanged("frmProdajaRate_BrojRata")
        End Set
    End Property


    ''' <summary>
    ''' Derived caption: the stored rate-count text with " :" appended. For example, a stored
    ''' "Rates" is read as "Rates :". It has no field of its own, so it always follows the base
    ''' text. If no base text is stored, the getter still returns " :", because &amp; treats Nothing
    ''' as an empty string.
    ''' </summary>
    Public Property frmProdajaRate_BrojRata_Dvotocka As String
        Get
            ' Traced: if the base field holds "Broj rata", this returns "Broj rata :". If the base
            ' field is Nothing, the result is " :".
            Return _frmProdajaRate_BrojRata & " :"
        End Get
        Set(ByVal value As String)
            ' The assigned value is thrown away. Assigning anything here only raises a change
            ' notice under this property's name. Bound controls then call the getter again and
            ' show the base text as it is now, with the colon added.
            NotifyPropertyChanged("frmProdajaRate_BrojRata_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Cetvrti and Drugi further down are independent captions. Neither derives from the other, and
    ''' neither has a suffixed form.
    ''' </summary>
    Public Property frmProdajaRate_Cetvrti As String
        Get
            Return _frmProdajaRate_Cetvrti
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Cetvrti = value
            NotifyPropertyChanged("frmProdajaRate_Cetvrti")
        End Set
    End Property

    ''' <summary>
    ''' The prefix here is frmUnosProdajaRate_, not frmProdajaRate_ like its neighbours. Bindings
    ''' must use this full name, and its field is not shared with any frmProdajaRate_ caption.
    ''' </summary>
    Public Property frmUnosProdajaRate_Label5 As String
        Get
            Return _frmUnosProdajaRate_Label5
        End Get
        Set(value As String)
            _frmUnosProdajaRate_Label5 = value
            ' Same store-then-notify order as the others. A parameter declared without ByVal is
            ' still passed by value in Visual Basic, so this setter behaves like the rest.
            NotifyPropertyChanged("frmUnosProdajaRate_Label5")
        End Set
    End Property
    ''' <summary>
    ''' Base text for frmProdajaRate_chkNaziviArtikalaTekst_Dvotocka. Like the rate-count caption,
    ''' it raises one notice, so the colon form refreshes only when something assigns to it.
    ''' </summary>
    Public Property frmProdajaRate_chkNaziviArtikalaTekst As String
        Get
            Return _frmProdajaRate_chkNaziviArtikalaTekst
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_chkNaziviArtikalaTekst = value
            ' frmProdajaRate_chkNaziviArtikalaTekst_Dvotocka reads this field. Its notice is
            ' raised only by assigning to that colon property.
            NotifyPropertyChanged("frmProdajaRate_chkNaziviArtikalaTekst")
        End Set
    End Property

    ''' <summary>
    ''' Colon form of frmProdajaRate_chkNaziviArtikalaTekst, built the same way. A stored "Item
    ''' names" reads as "Item names :". A missing base text yields just " :".
    ''' </summary>
    Public Property frmProdajaRate_chkNaziviArtikalaTekst_Dvotocka As String
        Get
            ' Traced: a stored "Nazivi" returns "Nazivi :". The colon is rebuilt on every read, so
            ' it follows any change to the base field once a notice for this name prompts a
            ' re-read.
            Return _frmProdajaRate_chkNaziviArtikalaTekst & " :"
        End Get
        Set(ByVal value As String)
            ' As with the rate-count colon form, the value is ignored and the only effect is a
            ' fresh change notice for this name.
            NotifyPropertyChanged("frmProdajaRate_chkNaziviArtikalaTekst_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Dan, Mjesec and Godina below are separate caption strings. They hold words shown on screen,
    ''' not date parts, and nothing here parses them.
    ''' </summary>
    Public Property frmProdajaRate_Dan As String
        Get
            Return _frmProdajaRate_Dan
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Dan = value
            NotifyPropertyChanged("frmProdajaRate_Dan")
        End Set
    End Property

    ''' <summary>
    ''' Caption text only. No date is stored or checked, so any string is accepted and announced.
    ''' </summary>
    Public Property frmProdajaRate_DatumZavrsetka As String
        Get
            Return _frmProdajaRate_DatumZavrsetka
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_DatumZavrsetka = value
            NotifyPropertyChanged("frmProdajaRate_DatumZavrsetka")
        End Set
    End Property

    Public Property frmProdajaRate_DefiniranjeTermina As String
        Get
            Return _frmProdajaRate_DefiniranjeTermina
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_DefiniranjeTermina = value
            NotifyPropertyChanged("frmProdajaRate_DefiniranjeTermina")
        End Set
    End Property

    ''' <summary>
    ''' Stored verbatim with a single notice. No derived caption reads this field.
    ''' </summary>
    Public Property frmProdajaRate_DodatniTekst As String
        Get
            Return _frmProdajaRate_DodatniTekst
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_DodatniTekst = value
            NotifyPropertyChanged("frmProdajaRate_DodatniTekst")
        End Set
    End Property

    Public Property frmProdajaRate_Drugi As String
        Get
            Return _frmProdajaRate_Drugi
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Drugi = value
            NotifyPropertyChanged("frmProdajaRate_Drugi")
        End Set
    End Property

    Public Property frmProdajaRate_Godina As String
        Get
            Return _frmProdajaRate_Godina
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Godina = value
            NotifyPropertyChanged("frmProdajaRate_Godina")
        End Set
    End Property

    Public Property frmProdajaRate_Izvrseno As String
        Get
            Return _frmProdajaRate_Izvrseno
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Izvrseno = value
            NotifyPropertyChanged("frmProdajaRate_Izvrseno")
        End Set
    End Property

    ''' <summary>
    ''' Base text for frmProdajaRate_Label4_Tocka. This is the one base caption here paired with a "
    ''' ." suffix rather than " :".
    ''' </summary>
    Public Property frmProdajaRate_Label4 As String
        Get
            Return _frmProdajaRate_Label4
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Label4 = value
            ' frmProdajaRate_Label4_Tocka reads this field. Its notice is raised only by assigning
            ' to that property.
            NotifyPropertyChanged("frmProdajaRate_Label4")
        End Set
    End Property

    ''' <summary>
    ''' Derived caption with " ." appended, space included. A stored "Day" reads as "Day .". Like
    ''' the colon forms, it keeps no text of its own.
    ''' </summary>
    Public Property frmProdajaRate_Label4_Tocka As String
        Get
            ' Traced: a stored "Dan" returns "Dan .". If the field is Nothing, the result is " .",
            ' because &amp; treats Nothing as an empty string.
            Return _frmProdajaRate_Label4 & " ."
        End Get
        Set(ByVal value As String)
            ' The value is discarded. The assignment only re-announces this name so bound controls
            ' re-read the getter.
            NotifyPropertyChanged("frmProdajaRate_Label4_Tocka")
        End Set
    End Property

    Public Property frmProdajaRate_Mjesec As String
        Get
            Return _frmProdajaRate_Mjesec
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Mjesec = value
            NotifyPropertyChanged("frmProdajaRate_Mjesec")
        End Set
    End Property

    ''' <summary>
    ''' A single-notice caption with no derived form, like most of the frmProdajaRate_ captions that
    ''' remain.
    ''' </summary>
    Public Property frmProdajaRate_Osnovno As String
        Get
            Return _frmProdajaRate_Osnovno
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Osnovno = value
            NotifyPropertyChanged("frmProdajaRate_Osnovno")
        End Set
    End Property

    ''' <summary>
    ''' Pauziran is a caption like Aktivan and Aktivna. All three are separate fields, and a status
    ''' screen has to bind each one by its own name.
    ''' </summary>
    Public Property frmProdajaRate_Pauziran As String
        Get
            Return _frmProdajaRate_Pauziran
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_Pauziran = value
            NotifyPropertyChanged("frmProdajaRate_Pauziran")
        End Set
    End Property

    ''' <summary>
    ''' The last caption in this part of the class. It follows the same store-then-notify shape and
    ''' raises one notice per assignment.
    ''' </summary>
    Public Property frmProdajaRate_PeriodicniDokumenti As String
        Get
            Return _frmProdajaRate_PeriodicniDokumenti
        End Get
        Set(ByVal value As String)
            _frmProdajaRate_PeriodicniDokumenti = value
            NotifyPropertyChanged("frmProdajaRate_PeriodicniDokumenti")
        End Set
    End Property

End Class

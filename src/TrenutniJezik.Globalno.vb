' Exposes a set of bindable text properties for the current language, each kept in its own backing
' string field and announced by name through NotifyPropertyChanged. Base properties store the
' assigned text and raise a notice under their own name, and many also raise notices for the
' decorated forms that read the same field. Decorated forms have no field of their own: they build
' their result on each read by appending " :", " (*)", " (*) :", " * :" or " (%)", or by
' uppercasing. Most decorated setters drop the value and raise nothing, so the shown text only
' changes after the base property's setter runs. A binding refreshes only when a notice carries
' its exact property name.
Imports System.ComponentModel

Partial Public Class TrenutniJezik : Implements INotifyPropertyChanged, IDisposable

#Region "Globalni prijevodi"

#Region "Osnovno"
    ''' <summary>
    ''' The setter stores the value and then raises the notice. It does not compare with the old
    ''' text, so assigning the same string again still raises a notice and makes bound controls
    ''' re-read.
    ''' </summary>
    Public Property Global_Ispis() As String
        Get
            Return _Global_Ispis
        End Get
        Set(value As String)
            _Global_Ispis = value
            ' The literal must match the property name exactly. Bindings that listen through
            ' INotifyPropertyChanged compare names as strings, so a renamed property with a stale
            ' literal leaves its controls showing old text.
            NotifyPropertyChanged("Global_Ispis")
        End Set
    End Property

    ''' <summary>
    ''' Has its own backing field and is not derived from Global_Ispis. Changing one leaves the
    ''' other's value and bindings untouched.
    ''' </summary>
    Public Property Global_IspisToolTip() As String
        Get
            Return _Global_IspisToolTip
        End Get
        Set(value As String)
            _Global_IspisToolTip = value
            NotifyPropertyChanged("Global_IspisToolTip")
        End Set
    End Property

    ''' <summary>
    ''' A base property with one decorated form. Its setter raises two notices because
    ''' Global_Iznos_Dvotocka reads _Global_Iznos and cannot announce a change by itself.
    ''' </summary>
    Public Property Global_Iznos() As String
        Get
            Return _Global_Iznos
        End Get
        Set(value As String)
            _Global_Iznos = value
            NotifyPropertyChanged("Global_Iznos")
            ' Without this second notice, a label bound to the colon form would keep its old text
            ' after a new value is assigned to Global_Iznos.
            NotifyPropertyChanged("Global_Iznos_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Builds its result on every read. If _Global_Iznos holds "Amount", it returns "Amount :". If
    ''' the field is Nothing, VB string concatenation treats it as empty and returns " :". The
    ''' setter drops the value and raises no notice.
    ''' </summary>
    Public Property Global_Iznos_Dvotocka() As String
        Get
            Return _Global_Iznos + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Follows the same two-notice pattern as Global_Iznos. Its field is separate, so totals text
    ''' and plain amount text change independently.
    ''' </summary>
    Public Property Global_IznosUkupno() As String
        Get
            Return _Global_IznosUkupno
        End Get
        Set(value As String)
            _Global_IznosUkupno = value
            NotifyPropertyChanged("Global_IznosUkupno")
            NotifyPropertyChanged("Global_IznosUkupno_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Assigning to this property has no visible effect. To change the shown text, assign to
    ''' Global_IznosUkupno, whose setter raises this property's notice.
    ''' </summary>
    Public Property Global_IznosUkupno_Dvotocka() As String
        Get
            Return _Global_IznosUkupno + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' A plain pair of field and notice with no decorated form. Global_IzvozU below keeps a
    ''' separate field, so updating one does not refresh the other.
    ''' </summary>
    Public Property Global_Izvoz() As String
        Get
            Return _Global_Izvoz
        End Get
        Set(value As String)
            _Global_Izvoz = value
            NotifyPropertyChanged("Global_Izvoz")
        End Set
    End Property

    Public Property Global_IzvozU() As String
        Get
            Return _Global_IzvozU
        End Get
        Set(value As String)
            _Global_IzvozU = value
            NotifyPropertyChanged("Global_IzvozU")
        End Set
    End Property

    ''' <summary>
    ''' Its setter refreshes both the base and the colon form, because both read _Global_Jedinica.
    ''' </summary>
    Public Property Global_Jedinica() As String
        Get
            Return _Global_Jedinica
        End Get
        Set(value As String)
            _Global_Jedinica = value
            NotifyPropertyChanged("Global_Jedinica")
            NotifyPropertyChanged("Global_Jedinica_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Reads _Global_Jedinica at call time, so it reflects the latest assignment once the base
    ''' setter's notice has reached the binding. Its own setter discards input.
    ''' </summary>
    Public Property Global_Jedinica_Dvotocka() As String
        Get
            Return _Global_Jedinica + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Has its own field, not derived from _Global_Jedinica, and no decorated variant. Both texts
    ''' must be assigned separately.
    ''' </summary>
    Public Property Global_JedinicaPretvorbe() As String
        Get
            Return _Global_JedinicaPretvorbe
        End Get
        Set(value As String)
            _Global_JedinicaPretvorbe = value
            NotifyPropertyChanged("Global_JedinicaPretvorbe")
        End Set
    End Property

    ''' <summary>
    ''' Three properties read _Global_Kolicina, so the setter raises three notices: the base, the
    ''' colon form and the marker form. A new decorated form over this field would also need a
    ''' notice added here.
    ''' </summary>
    Public Property Global_Kolicina() As String
        Get
            Return _Global_Kolicina
        End Get
        Set(value As String)
            _Global_Kolicina = value
            NotifyPropertyChanged("Global_Kolicina")
            NotifyPropertyChanged("Global_Kolicina_Dvotocka")
            ' This notice keeps the " (*)" form in step. Without it, a bound label keeps the
            ' previous text.
            NotifyPropertyChanged("Global_Kolicina_Zvjezdica")
        End Set
    End Property
    Public Property Global_Kolicina_Dvotocka() As String
        Get
            Return _Global_Kolicina + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Appends " (*)" with a leading space: "Qty" becomes "Qty (*)". A Nothing field gives " (*)".
    ''' The setter is empty and raises nothing.
    ''' </summary>
    Public Property Global_Kolicina_Zvjezdica() As String
        Get
            Return _Global_Kolicina + " (*)"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Its setter refreshes Global_Komentar_Dvotocka as well as itself, since both read
    ''' _Global_Komentar.
    ''' </summary>
    Public Property Global_Komentar() As String
        Get
            Return _Global_Komentar
        End Get
        Set(value As String)
            _Global_Komentar = value
            NotifyPropertyChanged("Global_Komentar")
            NotifyPropertyChanged("Global_Komentar_Dvotocka")
        End Set
    End Property
    Public Property Global_Komentar_Dvotocka() As String
        Get
            Return _Global_Komentar + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' A plain field-and-notice property with no decorated form.
    ''' </summary>
    Public Property Global_Kontakt() As String
        Get
            Return _Global_Kontakt
        End Get
        Set(value As String)
            _Global_Kontakt = value
            NotifyPropertyChanged("Global_Kontakt")
        End Set
    End Property

    Public Property Global_KorisnickoIme() As String
        Get
            Return _Global_KorisnickoIme
        End Get
        Set(value As String)
            _Global_KorisnickoIme = value
            NotifyPropertyChanged("Global_KorisnickoIme")
        End Set
    End Property

    ''' <summary>
    ''' A base property with a colon form. The setter's second notice is the only way
    ''' Global_Kupac_Dvotocka gets refreshed.
    ''' </summary>
    Public Property Global_Kupac() As String
        Get
            Return _Global_Kupac
        End Get
        Set(value As String)
            _Global_Kupac = value
            NotifyPropertyChanged("Global_Kupac")
            NotifyPropertyChanged("Global_Kupac_Dvotocka")
        End Set
    End Property

    Public Property Global_Kupac_Dvotocka() As String
        Get
            Return _Global_Kupac + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Global_Kupovna, Global_KupovnaCijena, Global_KupovnaUkupno and Global_KupovniIznos each keep
    ''' their own field. None derives from another, so each must be assigned separately.
    ''' </summary>
    Public Property Global_Kupovna() As String
        Get
            Return _Global_Kupovna
        End Get
        Set(value As String)
            _Global_Kupovna = value
            NotifyPropertyChanged("Global_Kupovna")
        End Set
    End Property

    Public Property Global_KupovnaCijena() As String
        Get
            Return _Global_KupovnaCijena
        End Get
        Set(value As String)
            _Global_KupovnaCijena = value
            NotifyPropertyChanged("Global_KupovnaCijena")
        End Set
    End Property

    Public Property Global_KupovnaUkupno() As String
        Get
            Return _Global_KupovnaUkupno
        End Get
        Set(value As String)
            _Global_KupovnaUkupno = value
            NotifyPropertyChanged("Global_KupovnaUkupno")
        End Set
    End Property
    Public Property Global_KupovniIznos() As String
        Get
            Return _Global_KupovniIznos
        End Get
        Set(value As String)
            _Global_KupovniIznos = value
            NotifyPropertyChanged("Global_KupovniIznos")
        End Set
    End Property
    ''' <summary>
    ''' The lnk-prefixed properties from here on are plain field-and-notice pairs, except the two
    ''' period ones, which also refresh a colon form.
    ''' </summary>
    Public Property Global_lnkFiltriranje() As String
        Get
            Return _Global_lnkFiltriranje
        End Get
        Set(value As String)
            _Global_lnkFiltriranje = value
            NotifyPropertyChanged("Global_lnkFiltriranje")
        End Set
    End Property
    Public Property Global_lnkFiltriranjeArtikli() As String
        Get
            Return _Global_lnkFiltriranjeArtikli
        End Get
        Set(value As String)
            _Global_lnkFiltriranjeArtikli = value
            NotifyPropertyChanged("Global_lnkFiltriranjeArtikli")
        End Set
    End Property
    Public Property Global_lnkIspis() As String
        Get
            Return _Global_lnkIspis
        End Get
        Set(value As String)
            _Global_lnkIspis = value
            NotifyPropertyChanged("Global_lnkIspis")
        End Set
    End Property
    Public Property Global_lnkManipulacija() As String
        Get
            Return _Global_lnkManipulacija
        End Get
        Set(value As String)
            _Global_lnkManipulacija = value
            NotifyPropertyChanged("Global_lnkManipulacija")
        End Set
    End Property

    Public Property Global_lnkNova() As String
        Get
            Return _Global_lnkNova
        End Get
        Set(value As String)
            _Global_lnkNova = value
            NotifyPropertyChanged("Global_lnkNova")
        End Set
    End Property

    Public Property Global_lnkNovaUsluga() As String
        Get
            Return _Global_lnkNovaUsluga
        End Get
        Set(value As String)
            _Global_lnkNovaUsluga = value
            NotifyPropertyChanged("Global_lnkNovaUsluga")
        End Set
    End Property
    Public Property Global_lnkNoviJezik() As String
        Get
            Return _Global_lnkNoviJezik
        End Get
        Set(value As String)
            _Global_lnkNoviJezik = value
            NotifyPropertyChanged("Global_lnkNoviJezik")
        End Set
    End Property
    Public Property Global_lnkPartneri() As String
        Get
            Return _Global_lnkPartneri
        End Get
        Set(value As String)
            _Global_lnkPartneri = value
            NotifyPropertyChanged("Global_lnkPartneri")
        End Set
    End Property
    ''' <summary>
    ''' Raises the notice for Global_lnkPeriodDo_Dvotocka too, because that property builds its text
    ''' from _Global_lnkPeriodDo.
    ''' </summary>
    Public Property Global_lnkPeriodDo() As String
        Get
            Return _Global_lnkPeriodDo
        End Get
        Set(value As String)
            _Global_lnkPeriodDo = value
            NotifyPropertyChanged("Global_lnkPeriodDo")
            NotifyPropertyChanged("Global_lnkPeriodDo_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Returns _Global_lnkPeriodDo followed by " :". For example, "To" becomes "To :". Assignments
    ''' here are ignored and raise no notice.
    ''' </summary>
    Public Property Global_lnkPeriodDo_Dvotocka() As String
        Get
            Return _Global_lnkPeriodDo + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Mirrors Global_lnkPeriodDo with its own field. Setting one end of the period does not
    ''' refresh the other.
    ''' </summary>
    Public Property Global_lnkPeriodOd() As String
        Get
            Return _Global_lnkPeriodOd
        End Get
        Set(value As String)
            _Global_lnkPeriodOd = value
            NotifyPropertyChanged("Global_lnkPeriodOd")
            NotifyPropertyChanged("Global_lnkPeriodOd_Dvotocka")
        End Set
    End Property

    Public Property Global_lnkPeriodOd_Dvotocka() As String
        Get
            Return _Global_lnkPeriodOd + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    Public Property Global_lnkPopisArtikala() As String
        Get
            Return _Global_lnkPopisArtikala
        End Get
        Set(value As String)
            _Global_lnkPopisArtikala = value
            NotifyPropertyChanged("Global_lnkPopisArtikala")
        End Set
    End Property
    Public Property Global_lnkStatistika() As String
        Get
            Return _Global_lnkStatistika
        End Get
        Set(value As String)
            _Global_lnkStatistika = value
            NotifyPropertyChanged("Global_lnkStatistika")
        End Set
    End Property
    ''' <summary>
    ''' Holds only the string assigned to it and raises its notice. The code applies no masking or
    ''' other processing.
    ''' </summary>
    Public Property Global_Lozinka() As String
        Get
            Return _Global_Lozinka
        End Get
        Set(value As String)
            _Global_Lozinka = value
            NotifyPropertyChanged("Global_Lozinka")
        End Set
    End Property

    ''' <summary>
    ''' Global_MailExcel, Global_MailPDF and Global_MailWord are independent field-and-notice pairs.
    ''' </summary>
    Public Property Global_MailExcel() As String
        Get
            Return _Global_MailExcel
        End Get
        Set(value As String)
            _Global_MailExcel = value
            NotifyPropertyChanged("Global_MailExcel")
        End Set
    End Property
    Public Property Global_MailPDF() As String
        Get
            Return _Global_MailPDF
        End Get
        Set(value As String)
            _Global_MailPDF = value
            NotifyPropertyChanged("Global_MailPDF")
        End Set
    End Property
    Public Property Global_MailWord() As String
        Get
            Return _Global_MailWord
        End Get
        Set(value As String)
            _Global_MailWord = value
            NotifyPropertyChanged("Global_MailWord")
        End Set
    End Property
    ''' <summary>
    ''' This setter raises only its own notice. Global_MaticniBroj_Dvotocka, which reads the same
    ''' field, is refreshed by assigning any value to that property.
    ''' </summary>
    Public Property Global_MaticniBroj() As String
        Get
            Return _Global_MaticniBroj
        End Get
        Set(value As String)
            _Global_MaticniBroj = value
            NotifyPropertyChanged("Global_MaticniBroj")
        End Set
    End Property
    ''' <summary>
    ''' Returns _Global_MaticniBroj followed by " :". Its setter discards the value but raises this
    ''' property's notice, so assigning anything, even Nothing, makes bindings re-read the current
    ''' colon text.
    ''' </summary>
    Public Property Global_MaticniBroj_Dvotocka() As String
        Get
            Return _Global_MaticniBroj + " :"
        End Get
        Set(value As String)
            NotifyPropertyChanged("Global_MaticniBroj_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Uses a separate field from Global_MaticniBroj. Both must be set for both texts to appear.
    ''' </summary>
    Public Property Global_MB() As String
        Get
            Return _Global_MB
        End Get
        Set(value As String)
            _Global_MB = value
            NotifyPropertyChanged("Global_MB")
        End Set
    End Property
    ''' <summary>
    ''' Has its own field, separate from _Global_Jedinica. The setter refreshes both this property
    ''' and its colon form.
    ''' </summary>
    Public Property Global_MjernaJedinica() As String
        Get
            Return _Global_MjernaJedinica
        End Get
        Set(value As String)
            _Global_MjernaJedinica = value
            NotifyPropertyChanged("Global_MjernaJedinica")
            NotifyPropertyChanged("Global_MjernaJedinica_Dvotocka")
        End Set
    End Property

    Public Property Global_MjernaJedinica_Dvotocka() As String
        Get
            Return _Global_MjernaJedinica + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' A plain field-and-notice property.
    ''' </summary>
    Public Property Global_Mjesto() As String
        Get
            Return _Global_Mjesto
        End Get
        Set(value As String)
            _Global_Mjesto = value
            NotifyPropertyChanged("Global_Mjesto")
        End Set
    End Property

    ''' <summary>
    ''' Global_mnOznaceniKupac and Global_mnPodatciPartner are plain field-and-notice pairs with no
    ''' decorated forms.
    ''' </summary>
    Public Property Global_mnOznaceniKupac() As String
        Get
            Return _Global_mnOznaceniKupac
        End Get
        Set(value As String)
            _Global_mnOznaceniKupac = value
            NotifyPropertyChanged("Global_mnOznaceniKupac")
        End Set
    End Property

    Public Property Global_mnPodatciPartner() As String
        Get
            Return _Global_mnPodatciPartner
        End Get
        Set(value As String)
            _Global_mnPodatciPartner = value
            NotifyPropertyChanged("Global_mnPodatciPartner")
        End Set
    End Property

    Public Property Global_Mobitel() As String
        Get
            Return _Global_Mobitel
        End Get
        Set(value As String)
            _Global_Mobitel = value
            NotifyPropertyChanged("Global_Mobitel")
        End Set
    End Property
    ''' <summary>
    ''' Refreshes the colon form that reads _Global_NabavaIznos. Global_NabavniIznos further down
    ''' keeps a different field.
    ''' </summary>
    Public Property Global_NabavaIznos() As String
        Get
            Return _Global_NabavaIznos
        End Get
        Set(value As String)
            _Global_NabavaIznos = value
            NotifyPropertyChanged("Global_NabavaIznos")
            NotifyPropertyChanged("Global_NabavaIznos_Dvotocka")
        End Set
    End Property

    Public Property Global_NabavaIznos_Dvotocka() As String
        Get
            Return _Global_NabavaIznos + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' A plain pair with no decorated form. Its text is independent of Global_NabavnaVrijednost.
    ''' </summary>
    Public Property Global_NabavnaCijena() As String
        Get
            Return _Global_NabavnaCijena
        End Get
        Set(value As String)
            _Global_NabavnaCijena = value
            NotifyPropertyChanged("Global_NabavnaCijena")
        End Set
    End Property

    ''' <summary>
    ''' A base property with two notices. Global_NabavnaVrijednost_Dvotocka depends on this setter
    ''' to be refreshed.
    ''' </summary>
    Public Property Global_NabavnaVrijednost() As String
        Get
            Return _Global_NabavnaVrijednost
        End Get
        Set(value As String)
            _Global_NabavnaVrijednost = value
            NotifyPropertyChanged("Global_NabavnaVrijednost")
            NotifyPropertyChanged("Global_NabavnaVrijednost_Dvotocka")
        End Set
    End Property
    Public Property Global_NabavnaVrijednost_Dvotocka() As String
        Get
            Return _Global_NabavnaVrijednost + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Has a field separate from _Global_NabavaIznos. Setting either one leaves the other
    ''' unchanged.
    ''' </summary>
    Public Property Global_NabavniIznos() As String
        Get
            Return _Global_NabavniIznos
        End Get
        Set(value As String)
            _Global_NabavniIznos = value
            NotifyPropertyChanged("Global_NabavniIznos")
        End Set
    End Property
    ''' <summary>
    ''' Raises notices for the base and the colon form, which both read _Global_NacinPlacanja.
    ''' </summary>
    Public Property Global_NacinPlacanja() As String
        Get
            Return _Global_NacinPlacanja
        End Get
        Set(value As String)
            _Global_NacinPlacanja = value
            NotifyPropertyChanged("Global_NacinPlacanja")
            NotifyPropertyChanged("Global_NacinPlacanja_Dvotocka")
        End Set
    End Property

    Public Property Global_NacinPlacanja_Dvotocka() As String
        Get
            Return _Global_NacinPlacanja + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Four properties read _Global_Naziv, so the setter raises four notices. With a value of
    ''' "Name", the readers return "Name", "Name :", "Name (*)" and "Name (*) :".
    ''' </summary>
    Public Property Global_Naziv() As String
        Get
            Return _Global_Naziv
        End Get
        Set(value As String)
            _Global_Naziv = value
            NotifyPropertyChanged("Global_Naziv")
            NotifyPropertyChanged("Global_Naziv_Dvotocka")
            NotifyPropertyChanged("Global_Naziv_Zvjezdica")
            ' The last notice covers the form with both suffixes. Leaving it out would show stale
            ' text only in places bound to that combined form.
            NotifyPropertyChanged("Global_Naziv_Zvjezdica_Dvotocka")
        End Set
    End Property
    Public Property Global_Naziv_Dvotocka() As String
        Get
            Return _Global_Naziv + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Appends " (*)" to _Global_Naziv. Its empty setter means only Global_Naziv can change what it
    ''' shows.
    ''' </summary>
    Public Property Global_Naziv_Zvjezdica() As String
        Get
            Return _Global_Naziv + " (*)"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Combines the marker and the colon in one fixed suffix, " (*) :". It does not call the other
    ''' two decorated getters.
    ''' </summary>
    Public Property Global_Naziv_Zvjezdica_Dvotocka() As String
        Get
            Return _Global_Naziv + " (*) :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' A plain field-and-notice property.
    ''' </summary>
    Public Property Global_NazivTvrtkeObrta() As String
        Get
            Return _Global_NazivTvrtkeObrta
        End Get
        Set(value As String)
            _Global_NazivTvrtkeObrta = value
            NotifyPropertyChanged("Global_NazivTvrtkeObrta")
        End Set
    End Property

    ''' <summary>
    ''' Its setter refreshes the base and the one decorated form. No plain colon form reads
    ''' _Global_NazivValute.
    ''' </summary>
    Public Property Global_NazivValute() As String
        Get
            Return _Global_NazivValute
        End Get
        Set(value As String)
            _Global_NazivValute = value
            NotifyPropertyChanged("Global_NazivValute")
            NotifyPropertyChanged("Global_NazivValute_Zvjezdica_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Uses " * :" without parentheses, unlike Global_Naziv_Zvjezdica_Dvotocka. "Currency" becomes
    ''' "Currency * :". The setter discards the value.
    ''' </summary>
    Public Property Global_NazivValute_Zvjezdica_Dvotocka() As String
        Get
            Return _Global_NazivValute + " * :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Global_NijeBitno, Global_NoviKupac and Global_NoviPartner are plain field-and-notice pairs.
    ''' </summary>
    Public Property Global_NijeBitno() As String
        Get
            Return _Global_NijeBitno
        End Get
        Set(value As String)
            _Global_NijeBitno = value
            NotifyPropertyChanged("Global_NijeBitno")
        End Set
    End Property

    Public Property Global_NoviKupac() As String
        Get
            Return _Global_NoviKupac
        End Get
        Set(value As String)
            _Global_NoviKupac = value
            NotifyPropertyChanged("Global_NoviKupac")
        End Set
    End Property
    Public Property Global_NoviPartner() As String
        Get
            Return _Global_NoviPartner
        End Get
        Set(value As String)
            _Global_NoviPartner = value
            NotifyPropertyChanged("Global_NoviPartner")
        End Set
    End Property
    ''' <summary>
    ''' Refreshes the base and the colon form, which reads _Global_NoviPorez.
    ''' </summary>
    Public Property Global_NoviPorez() As String
        Get
            Return _Global_NoviPorez
        End Get
        Set(value As String)
            _Global_NoviPorez = value
            NotifyPropertyChanged("Global_NoviPorez")
            NotifyPropertyChanged("Global_NoviPorez_Dvotocka")
        End Set
    End Property
    Public Property Global_NoviPorez_Dvotocka() As String
        Get
            Return _Global_NoviPorez + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' A base property with a colon form. It is separate from Global_lnkPeriodOd, so the two texts
    ''' are set independently.
    ''' </summary>
    Public Property Global_Od() As String
        Get
            Return _Global_Od
        End Get
        Set(value As String)
            _Global_Od = value
            NotifyPropertyChanged("Global_Od")
            NotifyPropertyChanged("Global_Od_Dvotocka")
        End Set
    End Property

    Public Property Global_Od_Dvotocka() As String
        Get
            Return _Global_Od + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Global_Odgoda and Global_OdgodaDana are plain pairs. Global_OdgodaPlacanja below has its own
    ''' field and also a colon form.
    ''' </summary>
    Public Property Global_Odgoda() As String
        Get
            Return _Global_Odgoda
        End Get
        Set(value As String)
            _Global_Odgoda = value
            NotifyPropertyChanged("Global_Odgoda")
        End Set
    End Property

    Public Property Global_OdgodaDana() As String
        Get
            Return _Global_OdgodaDana
        End Get
        Set(value As String)
            _Global_OdgodaDana = value
            NotifyPropertyChanged("Global_OdgodaDana")
        End Set
    End Property
    ''' <summary>
    ''' Raises the colon form's notice along with its own, since Global_OdgodaPlacanja_Dvotocka
    ''' builds on _Global_OdgodaPlacanja.
    ''' </summary>
    Public Property Global_OdgodaPlacanja() As String
        Get
            Return _Global_OdgodaPlacanja
        End Get
        Set(value As String)
            _Global_OdgodaPlacanja = value
            NotifyPropertyChanged("Global_OdgodaPlacanja")
            NotifyPropertyChanged("Global_OdgodaPlacanja_Dvotocka")
        End Set
    End Property
    Public Property Global_OdgodaPlacanja_Dvotocka() As String
        Get
            Return _Global_OdgodaPlacanja + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Has its own field, separate from _Global_Rabat. Setting this refreshes only its own two
    ''' readers, not the Rabat forms.
    ''' </summary>
    Public Property Global_OdobreniRabat() As String
        Get
            Return _Global_OdobreniRabat
        End Get
        Set(value As String)
            _Global_OdobreniRabat = value
            NotifyPropertyChanged("Global_OdobreniRabat")
            NotifyPropertyChanged("Global_OdobreniRabat_Dvotocka")
        End Set
    End Property

    Public Property Global_OdobreniRabat_Dvotocka() As String
        Get
            Return _Global_OdobreniRabat + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' A plain field-and-notice property.
    ''' </summary>
    Public Property Global_Odustani() As String
        Get
            Return _Global_Odustani
        End Get
        Set(value As String)
            _Global_Odustani = value
            NotifyPropertyChanged("Global_Odustani")
        End Set
    End Property
    ''' <summary>
    ''' A base property with a colon form. Its setter is the only place that raises
    ''' Global_OIB_Dvotocka's notice.
    ''' </summary>
    Public Property Global_OIB() As String
        Get
            Return _Global_OIB
        End Get
        Set(value As String)
            _Global_OIB = value
            NotifyPropertyChanged("Global_OIB")
            NotifyPropertyChanged("Global_OIB_Dvotocka")
        End Set
    End Property

    Public Property Global_OIB_Dvotocka() As String
        Get
            Return _Global_OIB + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Global_OpcijePopisa, Global_Opis, Global_OpisGreske and Global_Ovisni are plain
    ''' field-and-notice pairs.
    ''' </summary>
    Public Property Global_OpcijePopisa() As String
        Get
            Return _Global_OpcijePopisa
        End Get
        Set(value As String)
            _Global_OpcijePopisa = value
            NotifyPropertyChanged("Global_OpcijePopisa")
        End Set
    End Property
    Public Property Global_Opis() As String
        Get
            Return _Global_Opis
        End Get

        Set(value As String)
            _Global_Opis = value
            NotifyPropertyChanged("Global_Opis")
        End Set
    End Property
    Public Property Global_OpisGreske() As String
        Get
            Return _Global_OpisGreske
        End Get

        Set(value As String)
            _Global_OpisGreske = value
            NotifyPropertyChanged("Global_OpisGreske")
        End Set
    End Property
    Public Property Global_Ovisni() As String
        Get
            Return _Global_Ovisni
        End Get
        Set(value As String)
            _Global_Ovisni = value
            NotifyPropertyChanged("Global_Ovisni")
        End Set
    End Property
    ''' <summary>
    ''' Has a field separate from Global_Ovisni. It raises notices for itself and its colon form.
    ''' </summary>
    Public Property Global_OvisniTroskovi() As String
        Get
            Return _Global_OvisniTroskovi
        End Get
        Set(value As String)
            _Global_OvisniTroskovi = value
            NotifyPropertyChanged("Global_OvisniTroskovi")
            NotifyPropertyChanged("Global_OvisniTroskovi_Dvotocka")
        End Set
    End Property
    Public Property Global_OvisniTroskovi_Dvotocka() As String
        Get
            Return _Global_OvisniTroskovi + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Global_OznaciSve and the three Panel properties below are plain field-and-notice pairs with
    ''' no shared state.
    ''' </summary>
    Public Property Global_OznaciSve() As String
        Get
            Return _Global_OznaciSve
        End Get
        Set(value As String)
            _Global_OznaciSve = value
            NotifyPropertyChanged("Global_OznaciSve")
        End Set
    End Property
    Public Property Global_PanelAutoZatvaranje() As String
        Get
            Return _Global_PanelAutoZatvaranje
        End Get
        Set(value As String)
            _Global_PanelAutoZatvaranje = value
            NotifyPropertyChanged("Global_PanelAutoZatvaranje")
        End Set
    End Property

    Public Property Global_PanelZatvoriSve() As String
        Get
            Return _Global_PanelZatvoriSve
        End Get
        Set(value As String)
            _Global_PanelZatvoriSve = value
            NotifyPropertyChanged("Global_PanelZatvoriSve")
        End Set
    End Property
    Public Property Global_PanelOtvoriSve() As String
        Get
            Return _Global_PanelOtvoriSve
        End Get
        Set(value As String)
            _Global_PanelOtvoriSve = value
            NotifyPropertyChanged("Global_PanelOtvoriSve")
        End Set
    End Property


    ''' <summary>
    ''' Its setter refreshes the colon form through a second notice, just as
    ''' Global_Partner_Dvotocka's own setter can.
    ''' </summary>
    Public Property Global_Partner() As String
        Get
            Return _Global_Partner
        End Get
        Set(value As String)
            _Global_Partner = value
            NotifyPropertyChanged("Global_Partner")
            NotifyPropertyChanged("Global_Partner_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Returns _Global_Partner followed by " :". Assigning any value here is discarded but raises
    ''' this property's notice, so bindings re-read the current text.
    ''' </summary>
    Public Property Global_Partner_Dvotocka() As String
        Get
            Return _Global_Partner + " :"
        End Get
        Set(value As String)
            NotifyPropertyChanged("Global_Partner_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' A plain pair with its own field, not derived from _Global_Partner.
    ''' </summary>
    Public Property Global_PartnerBroj() As String
        Get
            Return _Global_PartnerBroj
        End Get
        Set(value As String)
            _Global_PartnerBroj = value
            NotifyPropertyChanged("Global_PartnerBroj")
        End Set
    End Property
    ''' <summary>
    ''' Global_PDFDokument, Global_Period, Global_Placeno, Global_PopisNormativa and Global_Popuni
    ''' are plain field-and-notice pairs.
    ''' </summary>
    Public Property Global_PDFDokument() As String
        Get
            Return _Global_PDFDokument
        End Get
        Set(value As String)
            _Global_PDFDokument = value
            NotifyPropertyChanged("Global_PDFDokument")
        End Set
    End Property

    Public Property Global_Period() As String
        Get
            Return _Global_Period
        End Get
        Set(value As String)
            _Global_Period = value
            NotifyPropertyChanged("Global_Period")
        End Set
    End Property

    Public Property Global_Placeno() As String
        Get
            Return _Global_Placeno
        End Get
        Set(value As String)
            _Global_Placeno = value
            NotifyPropertyChanged("Global_Placeno")
        End Set
    End Property
    Public Property Global_PopisNormativa() As String
        Get
            Return _Global_PopisNormativa
        End Get
        Set(value As String)
            _Global_PopisNormativa = value
            NotifyPropertyChanged("Global_PopisNormativa")
        End Set
    End Property
    Public Property Global_Popuni() As String
        Get
            Return _Global_Popuni
        End Get
        Set(value As String)
            _Global_Popuni = value
            NotifyPropertyChanged("Global_Popuni")
        End Set
    End Property


    ''' <summary>
    ''' Refreshes the base and the colon form. The other Porez-prefixed properties each keep their
    ''' own field and are not refreshed here.
    ''' </summary>
    Public Property Global_Porez() As String
        Get
            Return _Global_Porez
        End Get
        Set(value As String)
            _Global_Porez = value
            NotifyPropertyChanged("Global_Porez")
            NotifyPropertyChanged("Global_Porez_Dvotocka")
        End Set
    End Property
    Public Property Global_Porez_Dvotocka() As String
        Get
            Return _Global_Porez + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Raises notices for the base and for Global_PorezIznos_Dvotocka, which reads
    ''' _Global_PorezIznos.
    ''' </summary>
    Public Property Global_PorezIznos() As String
        Get
            Return _Global_PorezIznos
        End Get
        Set(value As String)
            _Global_PorezIznos = value
            NotifyPropertyChanged("Global_PorezIznos")
            NotifyPropertyChanged("Global_PorezIznos_Dvotocka")
        End Set
    End Property
    Public Property Global_PorezIznos_Dvotocka() As String
        Get
            Return _Global_PorezIznos + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' A base property with a colon form over _Global_PoreznaStopa. Its setter raises both notices.
    ''' </summary>
    Public Property Global_PoreznaStopa() As String
        Get
            Return _Global_PoreznaStopa
        End Get
        Set(value As String)
            _Global_PoreznaStopa = value
            NotifyPropertyChanged("Global_PoreznaStopa")
            NotifyPropertyChanged("Global_PoreznaStopa_Dvotocka")
        End Set
    End Property

    Public Property Global_PoreznaStopa_Dvotocka() As String
        Get
            Return _Global_PoreznaStopa + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Global_PoreznaTarifa and Global_PoreznaTarifaProdaja are independent plain pairs.
    ''' </summary>
    Public Property Global_PoreznaTarifa() As String
        Get
            Return _Global_PoreznaTarifa
        End Get
        Set(value As String)
            _Global_PoreznaTarifa = value
            NotifyPropertyChanged("Global_PoreznaTarifa")
        End Set
    End Property

    Public Property Global_PoreznaTarifaProdaja() As String
        Get
            Return _Global_PoreznaTarifaProdaja
        End Get
        Set(value As String)
            _Global_PoreznaTarifaProdaja = value
            NotifyPropertyChanged("Global_PoreznaTarifaProdaja")
        End Set
    End Property
    ''' <summary>
    ''' A base property with a colon form. It is separate from the Mail-prefixed properties.
    ''' </summary>
    Public Property Global_Posta() As String
        Get
            Return _Global_Posta
        End Get
        Set(value As String)
            _Global_Posta = value
            NotifyPropertyChanged("Global_Posta")
            NotifyPropertyChanged("Global_Posta_Dvotocka")
        End Set
    End Property

    Public Property Global_Posta_Dvotocka() As String
        Get
            Return _Global_Posta + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Raises both notices so that the colon form built from _Global_Potrazuje stays in step.
    ''' </summary>
    Public Property Global_Potrazuje() As String
        Get
            Return _Global_Potrazuje
        End Get
        Set(value As String)
            _Global_Potrazuje = value
            NotifyPropertyChanged("Global_Potrazuje")
            NotifyPropertyChanged("Global_Potrazuje_Dvotocka")
        End Set
    End Property
    Public Property Global_Potrazuje_Dvotocka() As String
        Get
            Return _Global_Potrazuje + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Global_PoveznicaOtpremnica, Global_PoveznicaRacun and Global_Prodaja are plain
    ''' field-and-notice pairs.
    ''' </summary>
    Public Property Global_PoveznicaOtpremnica() As String
        Get
            Return _Global_PoveznicaOtpremnica
        End Get
        Set(value As String)
            _Global_PoveznicaOtpremnica = value
            NotifyPropertyChanged("Global_PoveznicaOtpremnica")
        End Set
    End Property

    Public Property Global_PoveznicaRacun() As String
        Get
            Return _Global_PoveznicaRacun
        End Get
        Set(value As String)
            _Global_PoveznicaRacun = value
            NotifyPropertyChanged("Global_PoveznicaRacun")
        End Set
    End Property
    Public Property Global_Prodaja() As String
        Get
            Return _Global_Prodaja
        End Get
        Set(value As String)
            _Global_Prodaja = value
            NotifyPropertyChanged("Global_Prodaja")
        End Set
    End Property
    ''' <summary>
    ''' Its setter raises only its own notice. Global_ProdajnaCijenaVeliko reads the same field and
    ''' is refreshed by assigning any value to that property.
    ''' </summary>
    Public Property Global_ProdajnaCijena() As String
        Get
            Return _Global_ProdajnaCijena
        End Get
        Set(value As String)
            _Global_ProdajnaCijena = value
            NotifyPropertyChanged("Global_ProdajnaCijena")
        End Set
    End Property
    ''' <summary>
    ''' Returns _Global_ProdajnaCijena uppercased with the current culture's rules, so "Price"
    ''' becomes "PRICE". ToUpper on a Nothing field throws NullReferenceException, so the field must
    ''' be set before this is read. The setter discards the value and only raises this property's
    ''' notice.
    ''' </summary>
    Public Property Global_ProdajnaCijenaVeliko() As String
        Get
            Return _Global_ProdajnaCijena.ToUpper
        End Get
        Set(value As String)
            NotifyPropertyChanged("Global_ProdajnaCijenaVeliko")
        End Set
    End Property

    ''' <summary>
    ''' Three properties read _Global_ProdajnaVrijednostMalo: this one, its colon form, and the two
    ''' uppercase forms below. The setter raises notices only for itself and its colon form.
    ''' </summary>
    Public Property Global_ProdajnaVrijednostMalo() As String
        Get
            Return _Global_ProdajnaVrijednostMalo
        End Get
        Set(value As String)
            _Global_ProdajnaVrijednostMalo = value
            NotifyPropertyChanged("Global_ProdajnaVrijednostMalo")
            NotifyPropertyChanged("Global_ProdajnaVrijednostMalo_Dvotocka")
        End Set
    End Property
    Public Property Global_ProdajnaVrijednostMalo_Dvotocka() As String
        Get
            Return _Global_ProdajnaVrijednostMalo + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Has no field of its own and returns the uppercased _Global_ProdajnaVrijednostMalo. Like
    ''' Global_ProdajnaCijenaVeliko, a Nothing field throws on read, and its setter only
    ''' re-announces the property.
    ''' </summary>
    Public Property Global_ProdajnaVrijednost() As String
        Get
            Return _Global_ProdajnaVrijednostMalo.ToUpper
        End Get
        Set(value As String)
            NotifyPropertyChanged("Global_ProdajnaVrijednost")
        End Set
    End Property
    Public Property Global_ProdajnaVrijednost_Dvotocka() As String
        Get
            ' Uppercases first, then appends " :", so "value" becomes "VALUE :". The " :" itself
            ' is unaffected by case. A Nothing field throws before anything is appended.
            Return _Global_ProdajnaVrijednostMalo.ToUpper + " :"
        End Get
        Set(value As String)
            ' The value is discarded. Assigning anything here only raises this label's own notice.
            NotifyPropertyChanged("Global_ProdajnaVrijednost_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Global_ProdajniIznos, Global_PromijeniPoreze and Global_PromjenaPorezneStope are plain
    ''' field-and-notice pairs.
    ''' </summary>
    Public Property Global_ProdajniIznos() As String
        Get
            Return _Global_ProdajniIznos
        End Get
        Set(value As String)
            _Global_ProdajniIznos = value
            NotifyPropertyChanged("Global_ProdajniIznos")
        End Set
    End Property
    Public Property Global_PromijeniPoreze() As String
        Get
            Return _Global_PromijeniPoreze
        End Get
        Set(value As String)
            _Global_PromijeniPoreze = value
            NotifyPropertyChanged("Global_PromijeniPoreze")
        End Set
    End Property
    Public Property Global_PromjenaPorezneStope() As String
        Get
            Return _Global_PromjenaPorezneStope
        End Get
        Set(value As String)
            _Global_PromjenaPorezneStope = value
            NotifyPropertyChanged("Global_PromjenaPorezneStope")
        End Set
    End Property
    ''' <summary>
    ''' Two decorated forms read _Global_Popust, so the setter raises three notices.
    ''' </summary>
    Public Property Global_Popust() As String
        Get
            Return _Global_Popust
        End Get
        Set(value As String)
            _Global_Popust = value
            NotifyPropertyChanged("Global_Popust")
            NotifyPropertyChanged("Global_Popust_Dvotocka")
            NotifyPropertyChanged("Global_PopustPosto")
        End Set
    End Property
    Public Property Global_Popust_Dvotocka() As String
        Get
            Return _Global_Popust + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Appends " (%)", so "Discount" becomes "Discount (%)". The setter is empty, and only
    ''' Global_Popust's setter refreshes this text.
    ''' </summary>
    Public Property Global_PopustPosto() As String
        Get
            Return _Global_Popust + " (%)"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Follows the same three-notice pattern as Global_Popust over its own field _Global_Rabat.
    ''' Setting Global_OdobreniRabat does not affect these forms.
    ''' </summary>
    Public Property Global_Rabat() As String
        Get
            Return _Global_Rabat
        End Get
        Set(value As String)
            _Global_Rabat = value
            NotifyPropertyChanged("Global_Rabat")
            NotifyPropertyChanged("Global_Rabat_Dvotocka")
            NotifyPropertyChanged("Global_RabatPosto")
        End Set
    End Property

    Public Property Global_Rabat_Dvotocka() As String
        Get
            Return _Global_Rabat + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Returns _Global_Rabat followed by " (%)". Assignments are ignored and raise no notice.
    ''' </summary>
    Public Property Global_RabatPosto() As String
        Get
            Return _Global_Rabat + " (%)"
        End Get
        Set(value As String)

        End Set
    End Property


    ''' <summary>
    ''' Global_Razlika, Global_Rijeseno and Global_SaljiNaMail are plain field-and-notice pairs.
    ''' </summary>
    Public Property Global_Razlika() As String
        Get
            Return _Global_Razlika
        End Get
        Set(value As String)
            _Global_Razlika = value
            NotifyPropertyChanged("Global_Razlika")
        End Set
    End Property

    Public Property Global_Rijeseno() As String
        Get
            Return _Global_Rijeseno
        End Get
        Set(value As String)
            _Global_Rijeseno = value
            NotifyPropertyChanged("Global_Rijeseno")
        End Set
    End Property
    Public Property Global_SaljiNaMail() As String
        Get
            Return _Global_SaljiNaMail
        End Get
        Set(value As String)
            _Global_SaljiNaMail = value
            NotifyPropertyChanged("Global_SaljiNaMail")
        End Set
    End Property

    ''' <summary>
    ''' The setter raises three notices: the base, the colon form, and the " * :" form that both
    ''' read _Global_Sifra.
    ''' </summary>
    Public Property Global_Sifra() As String
        Get
            Return _Global_Sifra
        End Get
        Set(value As String)
            _Global_Sifra = value
            NotifyPropertyChanged("Global_Sifra")
            NotifyPropertyChanged("Global_Sifra_Dvotocka")
            NotifyPropertyChanged("Global_Sifra_Zvjezdica_Dvotocka")
        End Set
    End Property
    Public Property Global_Sifra_Dvotocka() As String
        Get
            Return _Global_Sifra + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Uses the unparenthesised " * :" suffix, so "Code" becomes "Code * :". The setter discards
    ''' input.
    ''' </summary>
    Public Property Global_Sifra_Zvjezdica_Dvotocka() As String
        Get
            Return _Global_Sifra + " * :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' A plain field-and-notice property with no decorated form.
    ''' </summary>
    Public Property Global_Sifrarnik() As String
        Get
            Return _Global_Sifrarnik
        End Get
        Set(value As String)
            _Global_Sifrarnik = value
            NotifyPropertyChanged("Global_Sifrarnik")
        End Set
    End Property
    ''' <summary>
    ''' Raises notices for the base and the colon form over _Global_Sjediste.
    ''' </summary>
    Public Property Global_Sjediste() As String
        Get
            Return _Global_Sjediste
        End Get
        Set(value As String)
            _Global_Sjediste = value
            NotifyPropertyChanged("Global_Sjediste")
            NotifyPropertyChanged("Global_Sjediste_Dvotocka")
        End Set
    End Property

    Public Property Global_Sjediste_Dvotocka() As String
        Get
            Return _Global_Sjediste + " :"
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' A plain field-and-notice property.
    ''' </summary>
    Public Property Global_Skladiste() As String
        Get
            Return _Global_Skladiste
        End Get
        Set(value As String)
            _Global_Skladiste = value
            NotifyPropertyChanged("Global_Skladiste")
        End Set
    End Property

    ''' <summary>
    ''' Stores and returns the value exactly as assigned and does not uppercase it. Any casing must
    ''' already be in the assigned text.
    ''' </summary>
    Public Property Global_SpremiVeliko() As String
        Get
            Return _Global_SpremiVeliko
        End Get
        Set(value As String)
            _Global_SpremiVeliko = value
            NotifyPropertyChanged("Global_SpremiVeliko")
        End Set
    End Property

    ''' <summary>
    ''' A plain field-and-notice property.
    ''' </summary>
    Public Property Global_Stanje() As String
        Get
            Return _Global_Stanje
        End Get
        Set(value As String)
            _Global_Stanje = value
            NotifyPropertyChanged("Global_Stanje")
        End Set
    End Property
    ''' <summary>
    ''' A base property with a colon form. Its setter raises both notices.
    ''' </summary>
    Public Property Global_Status() As String
        Get
            Return _Global_Status
        End Get
        Set(value As String)
            _Global_Status = value
            NotifyPropertyChanged("Global_Status")
            NotifyPropertyChanged("Global_Status_Dvotocka")
        End Set
    End Property
    Public Property Global_Status_Dvotocka() As String
        Get
            Return _Global_Status + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' Global_Sustav, Global_SustavMaloprodaja and Global_SustavVeleprodaja each keep their own
    ''' field. Setting one leaves the others as they were.
    ''' </summary>
    Public Property Global_Sustav() As String
        Get
            Return _Global_Sustav
        End Get
        Set(value As String)
            _Global_Sustav = value
            NotifyPropertyChanged("Global_Sustav")
        End Set
    End Property

    Public Property Global_SustavMaloprodaja() As String
        Get
            Return _Global_SustavMaloprodaja
        End Get
        Set(value As String)
            _Global_SustavMaloprodaja = value
            NotifyPropertyChanged("Global_SustavMaloprodaja")
        End Set
    End Property
    Public Property Global_SustavVeleprodaja() As String
        Get
            Return _Global_SustavVeleprodaja
        End Get
        Set(value As String)
            _Global_SustavVeleprodaja = value
            NotifyPropertyChanged("Global_SustavVeleprodaja")
        End Set
    End Property
    ''' <summary>
    ''' Global_SVE and Global_Uredi are plain field-and-notice pairs.
    ''' </summary>
    Public Property Global_SVE() As String
        Get
            Return _Global_SVE
        End Get
        Set(value As String)
            _Global_SVE = value
            NotifyPropertyChanged("Global_SVE")
        End Set
    End Property

    Public Property Global_Uredi() As String
        Get
            Return _Global_Uredi
        End Get
        Set(value As String)
            _Global_Uredi = value
            NotifyPropertyChanged("Global_Uredi")
        End Set
    End Property
    ''' <summary>
    ''' Has a field separate from _Global_IznosUkupno. It raises notices for itself and its colon
    ''' form.
    ''' </summary>
    Public Property Global_Sveukupno() As String
        Get
            Return _Global_Sveukupno
        End Get
        Set(value As String)
            _Global_Sveukupno = value
            NotifyPropertyChanged("Global_Sveukupno")
            NotifyPropertyChanged("Global_Sveukupno_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Returns _Global_Sveukupno followed by " :", or " :" when the field is Nothing. The setter
    ''' discards the value and raises nothing.
    ''' </summary>
    Public Property Global_Sveukupno_Dvotocka() As String
        Get
            Return _Global_Sveukupno + " :"
        End Get
        Set(value As String)

        End Set
    End Property
    ''' <summary>
    ''' A plain field-and-notice property.
    ''' </summary>
    Public Property Global_SviZapisi() As String
        Get
            Return _Global_SviZapisi
        End Get
        Set(value As String)
            _Global_SviZapisi = value
            NotifyPropertyChanged("Global_SviZapisi")
        End Set
    End Property

    ''' <summary>
    ''' A plain field-and-notice property. It stores the text as given, without case changes or
    ''' decorated forms.
    ''' </summary>
    Public Property Global_SWIFT() As String
        Get
            Return _Global_SWIFT
        End Get
        Set(value As String)
            _Global_SWIFT = value
            NotifyPropertyChanged("Global_SWIFT")
        End Set
    End Property

#End Region


#End Region

End Class

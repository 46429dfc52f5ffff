Imports System.ComponentModel
Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable

    ''' <summary>
    ''' Every caption property follows the same pattern. The setter stores the value first and then
    ''' notifies, so a handler that reads the property back during the notification already sees the
    ''' new text. The string passed to NotifyPropertyChanged must match the property name exactly,
    ''' because binding listeners match changes by that name. If a property is renamed without its
    ''' string, its screens keep the old text. There is no equality check, so assigning the same
    ''' text again still raises a notification, and Nothing is stored as given.
    ''' </summary>
    Public Property frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica() As String
        Get
            Return _frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica
        End Get
        Set(value As String)
            _frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica = value
            ' Unlike the article-group setter further down, this one announces only its own name,
            ' so no derived caption is refreshed when this text changes.
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica")
        End Set
    End Property
    ''' <summary>
    ''' Despite the date in its name, this property holds caption text as a String. It stores and
    ''' returns whatever is assigned and does no date parsing or formatting.
    ''' </summary>
    Public Property frmGeneriranjePonude_DatumPonude() As String
        Get
            Return _frmGeneriranjePonude_DatumPonude
        End Get
        Set(value As String)
            _frmGeneriranjePonude_DatumPonude = value
            NotifyPropertyChanged("frmGeneriranjePonude_DatumPonude")
        End Set
    End Property
    ''' <summary>
    ''' This menu caption is a separate property from the tab-layout caption frmGlavna_tLayOSNOVNO
    ''' further down. Each has its own field and notification, so assigning one leaves the other's
    ''' text and its listeners untouched.
    ''' </summary>
    Public Property frmGlavna_mainMnOsnovno() As String
        Get
            Return _frmGlavna_mainMnOsnovno
        End Get
        Set(value As String)
            ' The field is written before NotifyPropertyChanged runs, so a menu refresh triggered
            ' by the notification reads the new text on its first try.
            _frmGlavna_mainMnOsnovno = value
            NotifyPropertyChanged("frmGlavna_mainMnOsnovno")
        End Set
    End Property
    Public Property frmGlavna_mnAlati() As String
        Get
            Return _frmGlavna_mnAlati
        End Get
        Set(value As String)
            _frmGlavna_mnAlati = value
            NotifyPropertyChanged("frmGlavna_mnAlati")
        End Set
    End Property
    Public Property frmGlavna_mnArtikli() As String
        Get
            Return _frmGlavna_mnArtikli
        End Get
        Set(value As String)
            _frmGlavna_mnArtikli = value
            NotifyPropertyChanged("frmGlavna_mnArtikli")
        End Set
    End Property
    ''' <summary>
    ''' The backup and restore captions are two independent properties. Each setter announces only
    ''' its own name, so changing the backup text refreshes nothing bound to frmGlavna_mnRestore.
    ''' </summary>
    Public Property frmGlavna_mnBackup() As String
        Get
            Return _frmGlavna_mnBackup
        End Get
        Set(value As String)
            _frmGlavna_mnBackup = value
            NotifyPropertyChanged("frmGlavna_mnBackup")
        End Set
    End Property
    Public Property frmGlavna_mnDetaljniPregledPartnera() As String
        Get
            Return _frmGlavna_mnDetaljniPregledPartnera
        End Get
        Set(value As String)
            _frmGlavna_mnDetaljniPregledPartnera = value
            NotifyPropertyChanged("frmGlavna_mnDetaljniPregledPartnera")
        End Set
    End Property
    Public Property frmGlavna_mnDostavniceDobavljaca() As String
        Get
            Return _frmGlavna_mnDostavniceDobavljaca
        End Get
        Set(value As String)
            _frmGlavna_mnDostavniceDobavljaca = value
            NotifyPropertyChanged("frmGlavna_mnDostavniceDobavljaca")
        End Set
    End Property
    Public Property frmGlavna_mnFakture() As String
        Get
            Return _frmGlavna_mnFakture
        End Get
        Set(value As String)
            _frmGlavna_mnFakture = value
            NotifyPropertyChanged("frmGlavna_mnFakture")
        End Set
    End Property
    ''' <summary>
    ''' This caption and frmGlavna_InFarkturiranje below share no field and no notification.
    ''' Changing one never refreshes controls bound to the other.
    ''' </summary>
    Public Property frmGlavna_mnInfarktNaWebu() As String
        Get
            Return _frmGlavna_mnInfarktNaWebu
        End Get
        Set(value As String)
            _frmGlavna_mnInfarktNaWebu = value
            NotifyPropertyChanged("frmGlavna_mnInfarktNaWebu")
        End Set
    End Property
    ''' <summary>
    ''' Unlike its neighbours, this name has no mn prefix. The notification string repeats the name
    ''' exactly as declared, so listeners must also use frmGlavna_InFarkturiranje as written.
    ''' </summary>
    Public Property frmGlavna_InFarkturiranje() As String
        Get
            Return _frmGlavna_InFarkturiranje
        End Get
        Set(value As String)
            _frmGlavna_InFarkturiranje = value
            NotifyPropertyChanged("frmGlavna_InFarkturiranje")
        End Set
    End Property
    Public Property frmGlavna_mnIzlaz() As String
        Get
            Return _frmGlavna_mnIzlaz
        End Get
        Set(value As String)
            _frmGlavna_mnIzlaz = value
            NotifyPropertyChanged("frmGlavna_mnIzlaz")
        End Set
    End Property
    Public Property frmGlavna_mnIzvjestaji() As String
        Get
            Return _frmGlavna_mnIzvjestaji
        End Get
        Set(value As String)
            _frmGlavna_mnIzvjestaji = value
            NotifyPropertyChanged("frmGlavna_mnIzvjestaji")
        End Set
    End Property
    Public Property frmGlavna_mnJezici() As String
        Get
            Return _frmGlavna_mnJezici
        End Get
        Set(value As String)
            _frmGlavna_mnJezici = value
            NotifyPropertyChanged("frmGlavna_mnJezici")
        End Set
    End Property
    Public Property frmGlavna_mnLicenciranje() As String
        Get
            Return _frmGlavna_mnLicenciranje
        End Get
        Set(value As String)
            _frmGlavna_mnLicenciranje = value
            NotifyPropertyChanged("frmGlavna_mnLicenciranje")
        End Set
    End Property
    ''' <summary>
    ''' The procurement menu caption is stored apart from the tab-layout caption
    ''' frmGlavna_tLayNABAVA. To show the same word in both places, both properties must be
    ''' assigned.
    ''' </summary>
    Public Property frmGlavna_mnMainNabava() As String
        Get
            Return _frmGlavna_mnMainNabava
        End Get
        Set(value As String)
            _frmGlavna_mnMainNabava = value
            NotifyPropertyChanged("frmGlavna_mnMainNabava")
        End Set
    End Property
    Public Property frmGlavna_mnNadogradnjaPrograma() As String
        Get
            Return _frmGlavna_mnNadogradnjaPrograma
        End Get
        Set(value As String)
            _frmGlavna_mnNadogradnjaPrograma = value
            NotifyPropertyChanged("frmGlavna_mnNadogradnjaPrograma")
        End Set
    End Property
    Public Property frmGlavna_mnNarudzbeniceRobe() As String
        Get
            Return _frmGlavna_mnNarudzbeniceRobe
        End Get
        Set(value As String)
            _frmGlavna_mnNarudzbeniceRobe = value
            NotifyPropertyChanged("frmGlavna_mnNarudzbeniceRobe")
        End Set
    End Property
    Public Property frmGlavna_mnNormativi() As String
        Get
            Return _frmGlavna_mnNormativi
        End Get
        Set(value As String)
            _frmGlavna_mnNormativi = value
            NotifyPropertyChanged("frmGlavna_mnNormativi")
        End Set
    End Property
    Public Property frmGlavna_mnOpcije() As String
        Get
            Return _frmGlavna_mnOpcije
        End Get
        Set(value As String)
            _frmGlavna_mnOpcije = value
            NotifyPropertyChanged("frmGlavna_mnOpcije")
        End Set
    End Property
    Public Property frmGlavna_mnOProgramu() As String
        Get
            Return _frmGlavna_mnOProgramu
        End Get
        Set(value As String)
            _frmGlavna_mnOProgramu = value
            NotifyPropertyChanged("frmGlavna_mnOProgramu")
        End Set
    End Property
    Public Property frmGlavna_mnOtpremniceKupcima() As String
        Get
            Return _frmGlavna_mnOtpremniceKupcima
        End Get
        Set(value As String)
            _frmGlavna_mnOtpremniceKupcima = value
            NotifyPropertyChanged("frmGlavna_mnOtpremniceKupcima")
        End Set
    End Property
    Public Property frmGlavna_mnPartneri() As String
        Get
            Return _frmGlavna_mnPartneri
        End Get
        Set(value As String)
            _frmGlavna_mnPartneri = value
            NotifyPropertyChanged("frmGlavna_mnPartneri")
        End Set
    End Property
    Public Property frmGlavna_mnPartneriTablicno() As String
        Get
            Return _frmGlavna_mnPartneriTablicno
        End Get
        Set(value As String)
            _frmGlavna_mnPartneriTablicno = value
            NotifyPropertyChanged("frmGlavna_mnPartneriTablicno")
        End Set
    End Property
    ''' <summary>
    ''' Three separate captions touch the periodic area: this one, frmGlavna_mnProvjeraPeriodicnih
    ''' and frmGlavna_tBtnPeriodicno. None is derived from another, so each needs its own assignment
    ''' when the language changes.
    ''' </summary>
    Public Property frmGlavna_mnPeriodicno() As String
        Get
            Return _frmGlavna_mnPeriodicno
        End Get
        Set(value As String)
            _frmGlavna_mnPeriodicno = value
            NotifyPropertyChanged("frmGlavna_mnPeriodicno")
        End Set
    End Property
    Public Property frmGlavna_mnPlaner() As String
        Get
            Return _frmGlavna_mnPlaner
        End Get
        Set(value As String)
            _frmGlavna_mnPlaner = value
            NotifyPropertyChanged("frmGlavna_mnPlaner")
        End Set
    End Property
    ''' <summary>
    ''' The offer-layout and invoice-layout captions below are stored independently. Setting one
    ''' raises only its own notification.
    ''' </summary>
    Public Property frmGlavna_mnPodesavanjeIzgledaPonude() As String
        Get
            Return _frmGlavna_mnPodesavanjeIzgledaPonude
        End Get
        Set(value As String)
            _frmGlavna_mnPodesavanjeIzgledaPonude = value
            NotifyPropertyChanged("frmGlavna_mnPodesavanjeIzgledaPonude")
        End Set
    End Property
    Public Property frmGlavna_mnPodesavanjeIzgledaRacuna() As String
        Get
            Return _frmGlavna_mnPodesavanjeIzgledaRacuna
        End Get
        Set(value As String)
            _frmGlavna_mnPodesavanjeIzgledaRacuna = value
            NotifyPropertyChanged("frmGlavna_mnPodesavanjeIzgledaRacuna")
        End Set
    End Property
    Public Property frmGlavna_mnPodsjetnik() As String
        Get
            Return _frmGlavna_mnPodsjetnik
        End Get
        Set(value As String)
            _frmGlavna_mnPodsjetnik = value
            NotifyPropertyChanged("frmGlavna_mnPodsjetnik")
        End Set
    End Property
    Public Property frmGlavna_mnPonudeKupcima() As String
        Get
            Return _frmGlavna_mnPonudeKupcima
        End Get
        Set(value As String)
            _frmGlavna_mnPonudeKupcima = value
            NotifyPropertyChanged("frmGlavna_mnPonudeKupcima")
        End Set
    End Property
    Public Property frmGlavna_mnPovratniceDobavljacima() As String
        Get
            Return _frmGlavna_mnPovratniceDobavljacima
        End Get
        Set(value As String)
            _frmGlavna_mnPovratniceDobavljacima = value
            NotifyPropertyChanged("frmGlavna_mnPovratniceDobavljacima")
        End Set
    End Property
    Public Property frmGlavna_mnPovratniceKupaca() As String
        Get
            Return _frmGlavna_mnPovratniceKupaca
        End Get
        Set(value As String)
            _frmGlavna_mnPovratniceKupaca = value
            NotifyPropertyChanged("frmGlavna_mnPovratniceKupaca")
        End Set
    End Property
    ''' <summary>
    ''' The sales menu caption and the tab-layout caption frmGlavna_tLayPRODAJA are independent
    ''' fields. A language switch that sets only one leaves the other showing the previous text.
    ''' </summary>
    Public Property frmGlavna_mnProdaja() As String
        Get
            Return _frmGlavna_mnProdaja
        End Get
        Set(value As String)
            _frmGlavna_mnProdaja = value
            NotifyPropertyChanged("frmGlavna_mnProdaja")
        End Set
    End Property
    Public Property frmGlavna_mnProvjeraPeriodicnih() As String
        Get
            Return _frmGlavna_mnProvjeraPeriodicnih
        End Get
        Set(value As String)
            _frmGlavna_mnProvjeraPeriodicnih = value
            NotifyPropertyChanged("frmGlavna_mnProvjeraPeriodicnih")
        End Set
    End Property
    Public Property frmGlavna_mnProzori() As String
        Get
            Return _frmGlavna_mnProzori
        End Get
        Set(value As String)
            _frmGlavna_mnProzori = value
            NotifyPropertyChanged("frmGlavna_mnProzori")
        End Set
    End Property
    Public Property frmGlavna_mnRestore() As String
        Get
            Return _frmGlavna_mnRestore
        End Get
        Set(value As String)
            _frmGlavna_mnRestore = value
            NotifyPropertyChanged("frmGlavna_mnRestore")
        End Set
    End Property
    ''' <summary>
    ''' The save and load captions for program options are separate properties with separate
    ''' notifications. Assigning the save caption does not update
    ''' frmGlavna_mnUcitavanjeOpcijaPrograma.
    ''' </summary>
    Public Property frmGlavna_mnSpremanjeOpcijaPrograma() As String
        Get
            Return _frmGlavna_mnSpremanjeOpcijaPrograma
        End Get
        Set(value As String)
            _frmGlavna_mnSpremanjeOpcijaPrograma = value
            NotifyPropertyChanged("frmGlavna_mnSpremanjeOpcijaPrograma")
        End Set
    End Property
    Public Property frmGlavna_mnStatistika() As String
        Get
            Return _frmGlavna_mnStatistika
        End Get
        Set(value As String)
            _frmGlavna_mnStatistika = value
            NotifyPropertyChanged("frmGlavna_mnStatistika")
        End Set
    End Property
    Public Property frmGlavna_mnTecajnaLista() As String
        Get
            Return _frmGlavna_mnTecajnaLista
        End Get
        Set(value As String)
            _frmGlavna_mnTecajnaLista = value
            NotifyPropertyChanged("frmGlavna_mnTecajnaLista")
        End Set
    End Property
    Public Property frmGlavna_mnTema() As String
        Get
            Return _frmGlavna_mnTema
        End Get
        Set(value As String)
            _frmGlavna_mnTema = value
            NotifyPropertyChanged("frmGlavna_mnTema")
        End Set
    End Property
    ''' <summary>
    ''' The two web-link captions, this one and frmGlavna_mnUputeZaRadWeb, are stored separately.
    ''' Each setter announces only its own name.
    ''' </summary>
    Public Property frmGlavna_mnTutorijaliWeb() As String
        Get
            Return _frmGlavna_mnTutorijaliWeb
        End Get
        Set(value As String)
            _frmGlavna_mnTutorijaliWeb = value
            NotifyPropertyChanged("frmGlavna_mnTutorijaliWeb")
        End Set
    End Property
    Public Property frmGlavna_mnTvrtka() As String
        Get
            Return _frmGlavna_mnTvrtka
        End Get
        Set(value As String)
            _frmGlavna_mnTvrtka = value
            NotifyPropertyChanged("frmGlavna_mnTvrtka")
        End Set
    End Property
    Public Property frmGlavna_mnUcitavanjeOpcijaPrograma() As String
        Get
            Return _frmGlavna_mnUcitavanjeOpcijaPrograma
        End Get
        Set(value As String)
            _frmGlavna_mnUcitavanjeOpcijaPrograma = value
            NotifyPropertyChanged("frmGlavna_mnUcitavanjeOpcijaPrograma")
        End Set
    End Property
    Public Property frmGlavna_mnUlazniRacuni() As String
        Get
            Return _frmGlavna_mnUlazniRacuni
        End Get
        Set(value As String)
            _frmGlavna_mnUlazniRacuni = value
            NotifyPropertyChanged("frmGlavna_mnUlazniRacuni")
        End Set
    End Property
    ''' <summary>
    ''' The entry captions here and below (new service, new article, new partner, offer and invoice
    ''' entry) are separate from the list captions such as frmGlavna_mnUsluge and
    ''' frmGlavna_mnArtikli. A language switch must assign both kinds.
    ''' </summary>
    Public Property frmGlavna_mnUnosNoveUsluge() As String
        Get
            Return _frmGlavna_mnUnosNoveUsluge
        End Get
        Set(value As String)
            _frmGlavna_mnUnosNoveUsluge = value
            NotifyPropertyChanged("frmGlavna_mnUnosNoveUsluge")
        End Set
    End Property
    Public Property frmGlavna_mnUnosNovogArtikla() As String
        Get
            Return _frmGlavna_mnUnosNovogArtikla
        End Get
        Set(value As String)
            _frmGlavna_mnUnosNovogArtikla = value
            NotifyPropertyChanged("frmGlavna_mnUnosNovogArtikla")
        End Set
    End Property
    Public Property frmGlavna_mnUnosNovogPartnera() As String
        Get
            Return _frmGlavna_mnUnosNovogPartnera
        End Get
        Set(value As String)
            _frmGlavna_mnUnosNovogPartnera = value
            NotifyPropertyChanged("frmGlavna_mnUnosNovogPartnera")
        End Set
    End Property
    Public Property frmGlavna_mnUnosPonude() As String
        Get
            Return _frmGlavna_mnUnosPonude
        End Get
        Set(value As String)
            _frmGlavna_mnUnosPonude = value
            NotifyPropertyChanged("frmGlavna_mnUnosPonude")
        End Set
    End Property
    ''' <summary>
    ''' Only this property's name is passed to NotifyPropertyChanged. Controls bound to
    ''' frmGlavna_mnFakture or frmGlavna_tBtnFakture are not refreshed by this assignment.
    ''' </summary>
    Public Property frmGlavna_mnUnosRacunaFakture() As String
        Get
            Return _frmGlavna_mnUnosRacunaFakture
        End Get
        Set(value As String)
            _frmGlavna_mnUnosRacunaFakture = value
            NotifyPropertyChanged("frmGlavna_mnUnosRacunaFakture")
        End Set
    End Property
    Public Property frmGlavna_mnUputeZaRadWeb() As String
        Get
            Return _frmGlavna_mnUputeZaRadWeb
        End Get
        Set(value As String)
            _frmGlavna_mnUputeZaRadWeb = value
            NotifyPropertyChanged("frmGlavna_mnUputeZaRadWeb")
        End Set
    End Property
    Public Property frmGlavna_mnUsluge() As String
        Get
            Return _frmGlavna_mnUsluge
        End Get
        Set(value As String)
            _frmGlavna_mnUsluge = value
            NotifyPropertyChanged("frmGlavna_mnUsluge")
        End Set
    End Property
    ''' <summary>
    ''' Toolbar captions are separate from the like-named menu captions, such as
    ''' frmGlavna_mnArtikli. Each has its own field and notification, so menu and toolbar only read
    ''' the same text when both properties are set.
    ''' </summary>
    Public Property frmGlavna_tBtnArtikli() As String
        Get
            Return _frmGlavna_tBtnArtikli
        End Get
        Set(value As String)
            _frmGlavna_tBtnArtikli = value
            NotifyPropertyChanged("frmGlavna_tBtnArtikli")
        End Set
    End Property
    Public Property frmGlavna_tBtnDostavniceDobavljaca() As String
        Get
            Return _frmGlavna_tBtnDostavniceDobavljaca
        End Get
        Set(value As String)
            _frmGlavna_tBtnDostavniceDobavljaca = value
            NotifyPropertyChanged("frmGlavna_tBtnDostavniceDobavljaca")
        End Set
    End Property
    ''' <summary>
    ''' The toolbar invoice caption has its own field. Assigning frmGlavna_mnFakture does not reach
    ''' it, and this setter does not reach the menu caption.
    ''' </summary>
    Public Property frmGlavna_tBtnFakture() As String
        Get
            Return _frmGlavna_tBtnFakture
        End Get
        Set(value As String)
            _frmGlavna_tBtnFakture = value
            NotifyPropertyChanged("frmGlavna_tBtnFakture")
        End Set
    End Property
    Public Property frmGlavna_tBtnGraf() As String
        Get
            Return _frmGlavna_tBtnGraf
        End Get
        Set(value As String)
            _frmGlavna_tBtnGraf = value
            NotifyPropertyChanged("frmGlavna_tBtnGraf")
        End Set
    End Property
    Public Property frmGlavna_tBtnIzvjestaji() As String
        Get
            Return _frmGlavna_tBtnIzvjestaji
        End Get
        Set(value As String)
            _frmGlavna_tBtnIzvjestaji = value
            NotifyPropertyChanged("frmGlavna_tBtnIzvjestaji")
        End Set
    End Property
    ''' <summary>
    ''' The toolbar name ends in Narudzbenice, while the menu property is
    ''' frmGlavna_mnNarudzbeniceRobe. Code that copies text between a menu caption and a toolbar
    ''' caption must use each name exactly as declared.
    ''' </summary>
    Public Property frmGlavna_tBtnNarudzbenice() As String
        Get
            Return _frmGlavna_tBtnNarudzbenice
        End Get
        Set(value As String)
            _frmGlavna_tBtnNarudzbenice = value
            NotifyPropertyChanged("frmGlavna_tBtnNarudzbenice")
        End Set
    End Property
    Public Property frmGlavna_tBtnNormativi() As String
        Get
            Return _frmGlavna_tBtnNormativi
        End Get
        Set(value As String)
            _frmGlavna_tBtnNormativi = value
            NotifyPropertyChanged("frmGlavna_tBtnNormativi")
        End Set
    End Property
    ''' <summary>
    ''' Its menu counterpart is named frmGlavna_mnOtpremniceKupcima, not frmGlavna_mnOtpremnice. The
    ''' two are linked by neither field nor notification.
    ''' </summary>
    Public Property frmGlavna_tBtnOtpremnice() As String
        Get
            Return _frmGlavna_tBtnOtpremnice
        End Get
        Set(value As String)
            _frmGlavna_tBtnOtpremnice = value
            NotifyPropertyChanged("frmGlavna_tBtnOtpremnice")
        End Set
    End Property
    Public Property frmGlavna_tBtnPartneri() As String
        Get
            Return _frmGlavna_tBtnPartneri
        End Get
        Set(value As String)
            _frmGlavna_tBtnPartneri = value
            NotifyPropertyChanged("frmGlavna_tBtnPartneri")
        End Set
    End Property
    Public Property frmGlavna_tBtnPeriodicno() As String
        Get
            Return _frmGlavna_tBtnPeriodicno
        End Get
        Set(value As String)
            _frmGlavna_tBtnPeriodicno = value
            NotifyPropertyChanged("frmGlavna_tBtnPeriodicno")
        End Set
    End Property
    ''' <summary>
    ''' This pairs by meaning with frmGlavna_mnPonudeKupcima, whose name has a different ending.
    ''' Each is assigned and announced on its own.
    ''' </summary>
    Public Property frmGlavna_tBtnPonude() As String
        Get
            Return _frmGlavna_tBtnPonude
        End Get
        Set(value As String)
            _frmGlavna_tBtnPonude = value
            NotifyPropertyChanged("frmGlavna_tBtnPonude")
        End Set
    End Property
    ''' <summary>
    ''' The toolbar name ends in Dobavljacu, while the menu property is
    ''' frmGlavna_mnPovratniceDobavljacima. The spellings differ, so a binding or copy must use the
    ''' exact name of the property it targets.
    ''' </summary>
    Public Property frmGlavna_tBtnPovratniceDobavljacu() As String
        Get
            Return _frmGlavna_tBtnPovratniceDobavljacu
        End Get
        Set(value As String)
            _frmGlavna_tBtnPovratniceDobavljacu = value
            NotifyPropertyChanged("frmGlavna_tBtnPovratniceDobavljacu")
        End Set
    End Property
    ''' <summary>
    ''' The toolbar name ends in Kupca, while the menu property is frmGlavna_mnPovratniceKupaca. The
    ''' two captions stay independent.
    ''' </summary>
    Public Property frmGlavna_tBtnPovratniceKupca() As String
        Get
            Return _frmGlavna_tBtnPovratniceKupca
        End Get
        Set(value As String)
            _frmGlavna_tBtnPovratniceKupca = value
            NotifyPropertyChanged("frmGlavna_tBtnPovratniceKupca")
        End Set
    End Property
    Public Property frmGlavna_tBtnUlazniRacuni() As String
        Get
            Return _frmGlavna_tBtnUlazniRacuni
        End Get
        Set(value As String)
            _frmGlavna_tBtnUlazniRacuni = value
            NotifyPropertyChanged("frmGlavna_tBtnUlazniRacuni")
        End Set
    End Property
    Public Property frmGlavna_tBtnUsluge() As String
        Get
            Return _frmGlavna_tBtnUsluge
        End Get
        Set(value As String)
            _frmGlavna_tBtnUsluge = value
            NotifyPropertyChanged("frmGlavna_tBtnUsluge")
        End Set
    End Property
    ''' <summary>
    ''' Like the other toolbar captions, this one is stored and announced on its own. Nothing else
    ''' in this class reads _frmGlavna_tBtnZiroRacuni.
    ''' </summary>
    Public Property frmGlavna_tBtnZiroRacuni() As String
        Get
            Return _frmGlavna_tBtnZiroRacuni
        End Get
        Set(value As String)
            _frmGlavna_tBtnZiroRacuni = value
            NotifyPropertyChanged("frmGlavna_tBtnZiroRacuni")
        End Set
    End Property
    ''' <summary>
    ''' The name starts with a capital M after the underscore, unlike the mn-prefixed menu captions.
    ''' The notification string uses the same spelling, and listeners must match it exactly.
    ''' </summary>
    Public Property frmGlavna_MnOstaliPodatci() As String
        Get
            Return _frmGlavna_MnOstaliPodatci
        End Get
        Set(value As String)
            _frmGlavna_MnOstaliPodatci = value
            NotifyPropertyChanged("frmGlavna_MnOstaliPodatci")
        End Set
    End Property
    ''' <summary>
    ''' The three tab-layout captions use upper-case words in their names, and each notification
    ''' string repeats that spelling. They are independent of the menu captions
    ''' frmGlavna_mnMainNabava, frmGlavna_mainMnOsnovno and frmGlavna_mnProdaja.
    ''' </summary>
    Public Property frmGlavna_tLayNABAVA() As String
        Get
            Return _frmGlavna_tLayNABAVA
        End Get
        Set(value As String)
            _frmGlavna_tLayNABAVA = value
            NotifyPropertyChanged("frmGlavna_tLayNABAVA")
        End Set
    End Property
    Public Property frmGlavna_tLayOSNOVNO() As String
        Get
            Return _frmGlavna_tLayOSNOVNO
        End Get
        Set(value As String)
            _frmGlavna_tLayOSNOVNO = value
            NotifyPropertyChanged("frmGlavna_tLayOSNOVNO")
        End Set
    End Property
    Public Property frmGlavna_tLayPRODAJA() As String
        Get
            Return _frmGlavna_tLayPRODAJA
        End Get
        Set(value As String)
            _frmGlavna_tLayPRODAJA = value
            NotifyPropertyChanged("frmGlavna_tLayPRODAJA")
        End Set
    End Property
    ''' <summary>
    ''' The two urgency captions, this one and frmGlavna_ZabiljeskeStatusVrloHitno, have separate
    ''' fields. Neither is built from the other, so both must be assigned for a language switch to
    ''' reach both.
    ''' </summary>
    Public Property frmGlavna_ZabiljeskeStatusHitno() As String
        Get
            Return _frmGlavna_ZabiljeskeStatusHitno
        End Get
        Set(value As String)
            _frmGlavna_ZabiljeskeStatusHitno = value
            NotifyPropertyChanged("frmGlavna_ZabiljeskeStatusHitno")
        End Set
    End Property
    Public Property frmGlavna_ZabiljeskeStatusVrloHitno() As String
        Get
            Return _frmGlavna_ZabiljeskeStatusVrloHitno
        End Get
        Set(value As String)
            _frmGlavna_ZabiljeskeStatusVrloHitno = value
            NotifyPropertyChanged("frmGlavna_ZabiljeskeStatusVrloHitno")
        End Set
    End Property
    Public Property frmGraf_chkSortiranje() As String
        Get
            Return _frmGraf_chkSortiranje
        End Get
        Set(value As String)
            _frmGraf_chkSortiranje = value
            NotifyPropertyChanged("frmGraf_chkSortiranje")
        End Set
    End Property
    ''' <summary>
    ''' frmGraf_Label2 and frmGraf_Label3 are two independent captions. Each setter announces only
    ''' its own name.
    ''' </summary>
    Public Property frmGraf_Label2() As String
        Get
            Return _frmGraf_Label2
        End Get
        Set(value As String)
            _frmGraf_Label2 = value
            NotifyPropertyChanged("frmGraf_Label2")
        End Set
    End Property
    Public Property frmGraf_Label3() As String
        Get
            Return _frmGraf_Label3
        End Get
        Set(value As String)
            _frmGraf_Label3 = value
            NotifyPropertyChanged("frmGraf_Label3")
        End Set
    End Property
    ''' <summary>
    ''' The two sort-direction captions, frmGraf_rbAz and frmGraf_rbZa, are separate fields with
    ''' separate notifications. Assigning one does not update the other.
    ''' </summary>
    Public Property frmGraf_rbAz() As String
        Get
            Return _frmGraf_rbAz
        End Get
        Set(value As String)
            _frmGraf_rbAz = value
            NotifyPropertyChanged("frmGraf_rbAz")
        End Set
    End Property
    ''' <summary>
    ''' The two paging captions are stored independently. Setting frmGraf_rbPaging1 leaves
    ''' frmGraf_rbPaging2 and its listeners as they were.
    ''' </summary>
    Public Property frmGraf_rbPaging1() As String
        Get
            Return _frmGraf_rbPaging1
        End Get
        Set(value As String)
            _frmGraf_rbPaging1 = value
            NotifyPropertyChanged("frmGraf_rbPaging1")
        End Set
    End Property
    Public Property frmGraf_rbPaging2() As String
        Get
            Return _frmGraf_rbPaging2
        End Get
        Set(value As String)
            _frmGraf_rbPaging2 = value
            NotifyPropertyChanged("frmGraf_rbPaging2")
        End Set
    End Property
    Public Property frmGraf_rbSvi() As String
        Get
            Return _frmGraf_rbSvi
        End Get
        Set(value As String)
            _frmGraf_rbSvi = value
            NotifyPropertyChanged("frmGraf_rbSvi")
        End Set
    End Property
    Public Property frmGraf_rbZa() As String
        Get
            Return _frmGraf_rbZa
        End Get
        Set(value As String)
            _frmGraf_rbZa = value
            NotifyPropertyChanged("frmGraf_rbZa")
        End Set
    End Property
    ''' <summary>
    ''' This caption has its own field and notification, so changing the chart's other captions
    ''' leaves it unchanged.
    ''' </summary>
    Public Property frmGraf_TabText() As String
        Get
            Return _frmGraf_TabText
        End Get
        Set(value As String)
            _frmGraf_TabText = value
            NotifyPropertyChanged("frmGraf_TabText")
        End Set
    End Property
    Public Property frmGraf_tskFrmDobavljaci() As String
        Get
            Return _frmGraf_tskFrmDobavljaci
        End Get
        Set(value As String)
            _frmGraf_tskFrmDobavljaci = value
            NotifyPropertyChanged("frmGraf_tskFrmDobavljaci")
        End Set
    End Property
    Public Property frmGraf_tskFrmNapredno() As String
        Get
            Return _frmGraf_tskFrmNapredno
        End Get
        Set(value As String)
            _frmGraf_tskFrmNapredno = value
            NotifyPropertyChanged("frmGraf_tskFrmNapredno")
        End Set
    End Property
    ''' <summary>
    ''' Each tree-node caption from here on is its own property. The grouping nodes and their
    ''' leaves, for example frmGraf_tvwPoArtiklima and frmGraf_tvwArtikli, are not derived from each
    ''' other, so both must be set.
    ''' </summary>
    Public Property frmGraf_tvwArtikli() As String
        Get
            Return _frmGraf_tvwArtikli
        End Get
        Set(value As String)
            _frmGraf_tvwArtikli = value
            NotifyPropertyChanged("frmGraf_tvwArtikli")
        End Set
    End Property
    Public Property frmGraf_tvwDani() As String
        Get
            Return _frmGraf_tvwDani
        End Get
        Set(value As String)
            _frmGraf_tvwDani = value
            NotifyPropertyChanged("frmGraf_tvwDani")
        End Set
    End Property
    Public Property frmGraf_tvwDobavljaci() As String
        Get
            Return _frmGraf_tvwDobavljaci
        End Get
        Set(value As String)
            _frmGraf_tvwDobavljaci = value
            NotifyPropertyChanged("frmGraf_tvwDobavljaci")
        End Set
    End Property
    Public Property frmGraf_tvwIznos() As String
        Get
            Return _frmGraf_tvwIznos
        End Get
        Set(value As String)
            _frmGraf_tvwIznos = value
            NotifyPropertyChanged("frmGraf_tvwIznos")
        End Set
    End Property
    Public Property frmGraf_tvwKolicina() As String
        Get
            Return _frmGraf_tvwKolicina
        End Get
        Set(value As String)
            _frmGraf_tvwKolicina = value
            NotifyPropertyChanged("frmGraf_tvwKolicina")
        End Set
    End Property
    Public Property frmGraf_tvwKupci() As String
        Get
            Return _frmGraf_tvwKupci
        End Get
        Set(value As String)
            _frmGraf_tvwKupci = value
            NotifyPropertyChanged("frmGraf_tvwKupci")
        End Set
    End Property
    Public Property frmGraf_tvwNabava() As String
        Get
            Return _frmGraf_tvwNabava
        End Get
        Set(value As String)
            _frmGraf_tvwNabava = value
            NotifyPropertyChanged("frmGraf_tvwNabava")
        End Set
    End Property
    Public Property frmGraf_tvwOdnosNabavaProdaja() As String
        Get
            Return _frmGraf_tvwOdnosNabavaProdaja
        End Get
        Set(value As String)
            _frmGraf_tvwOdnosNabavaProdaja = value
            NotifyPropertyChanged("frmGraf_tvwOdnosNabavaProdaja")
        End Set
    End Property
    ''' <summary>
    ''' This grouping caption is separate from frmGraf_tvwArtikli. Its setter announces only
    ''' frmGraf_tvwPoArtiklima.
    ''' </summary>
    Public Property frmGraf_tvwPoArtiklima() As String
        Get
            Return _frmGraf_tvwPoArtiklima
        End Get
        Set(value As String)
            _frmGraf_tvwPoArtiklima = value
            NotifyPropertyChanged("frmGraf_tvwPoArtiklima")
        End Set
    End Property
    Public Property frmGraf_tvwPoDanima() As String
        Get
            Return _frmGraf_tvwPoDanima
        End Get
        Set(value As String)
            _frmGraf_tvwPoDanima = value
            NotifyPropertyChanged("frmGraf_tvwPoDanima")
        End Set
    End Property
    ''' <summary>
    ''' This grouping caption and frmGraf_tvwDobavljaci share no field, and each raises its own
    ''' notification.
    ''' </summary>
    Public Property frmGraf_tvwPoDobavljacima() As String
        Get
            Return _frmGraf_tvwPoDobavljacima
        End Get
        Set(value As String)
            _frmGraf_tvwPoDobavljacima = value
            NotifyPropertyChanged("frmGraf_tvwPoDobavljacima")
        End Set
    End Property
    Public Property frmGraf_tvwProdaja() As String
        Get
            Return _frmGraf_tvwProdaja
        End Get
        Set(value As String)
            _frmGraf_tvwProdaja = value
            NotifyPropertyChanged("frmGraf_tvwProdaja")
        End Set
    End Property
    Public Property frmGraf_tvwUsluge() As String
        Get
            Return _frmGraf_tvwUsluge
        End Get
        Set(value As String)
            _frmGraf_tvwUsluge = value
            NotifyPropertyChanged("frmGraf_tvwUsluge")
        End Set
    End Property
    ''' <summary>
    ''' This caption and the delete-related captions that follow, both the BrisiPrazne pair and the
    ''' tMnBrisi menu items, each have their own field. Setting one refreshes only controls bound to
    ''' that name.
    ''' </summary>
    Public Property frmImportExcel_Brisanje() As String
        Get
            Return _frmImportExcel_Brisanje
        End Get
        Set(value As String)
            _frmImportExcel_Brisanje = value
            NotifyPropertyChanged("frmImportExcel_Brisanje")
        End Set
    End Property
    Public Property frmImportExcel_BrisiPrazneKolone() As String
        Get
            Return _frmImportExcel_BrisiPrazneKolone
        End Get
        Set(value As String)
            _frmImportExcel_BrisiPrazneKolone = value
            NotifyPropertyChanged("frmImportExcel_BrisiPrazneKolone")
        End Set
    End Property
    Public Property frmImportExcel_BrisiPrazneRedove() As String
        Get
            Return _frmImportExcel_BrisiPrazneRedove
        End Get
        Set(value As String)
            _frmImportExcel_BrisiPrazneRedove = value
            NotifyPropertyChanged("frmImportExcel_BrisiPrazneRedove")
        End Set
    End Property
    ''' <summary>
    ''' The singular GrupaArtikala caption is not the source of
    ''' frmImportExcel_GrupeArtikala_Dvotocka. Only frmImportExcel_GrupeArtikala feeds that colon
    ''' variant, so assigning this property leaves the colon caption unchanged.
    ''' </summary>
    Public Property frmImportExcel_GrupaArtikala() As String
        Get
            Return _frmImportExcel_GrupaArtikala
        End Get
        Set(value As String)
            _frmImportExcel_GrupaArtikala = value
            NotifyPropertyChanged("frmImportExcel_GrupaArtikala")
        End Set
    End Property
    ''' <summary>
    ''' This setter also announces frmImportExcel_GrupeArtikala_Dvotocka, because that property is
    ''' built from this field. Any further caption derived from this field needs its own
    ''' notification added here as well.
    ''' </summary>
    Public Property frmImportExcel_GrupeArtikala() As String
        Get
            Return _frmImportExcel_GrupeArtikala
        End Get
        Set(value As String)
            ' The field is written before either notification, so listeners of both names read the
            ' updated text. For example, after assigning "Groups", a listener for the colon name
            ' reads "Groups :" straight away.
            _frmImportExcel_GrupeArtikala = value
            ' The base name is announced before the colon variant, so a listener handling both
            ' sees the base change first. Both reads already return the new text.
            NotifyPropertyChanged("frmImportExcel_GrupeArtikala")
            ' The colon variant has no field of its own and its setter raises nothing, so this is
            ' the only place its change is announced. Without this line, controls bound to it keep
            ' showing the previous language's text after a switch.
            NotifyPropertyChanged("frmImportExcel_GrupeArtikala_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' This caption is always derived: the getter appends " :" to the article group caption, so
    ''' "Grupe artikala" becomes "Grupe artikala :". Assigning to this property has no effect and
    ''' raises no notification, so change frmImportExcel_GrupeArtikala instead.
    ''' </summary>
    Public Property frmImportExcel_GrupeArtikala_Dvotocka() As String
        Get
            ' If the base caption was never set, VB string concatenation treats Nothing as empty,
            ' so this returns " :" rather than throwing.
            Return _frmImportExcel_GrupeArtikala & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' The name is spelled MjerneJednice. The notification string uses the same spelling, and
    ''' listeners must match it as declared.
    ''' </summary>
    Public Property frmImportExcel_MjerneJednice() As String
        Get
            Return _frmImportExcel_MjerneJednice
        End Get
        Set(value As String)
            _frmImportExcel_MjerneJednice = value
            NotifyPropertyChanged("frmImportExcel_MjerneJednice")
        End Set
    End Property
    Public Property frmImportExcel_mnDefiniranje() As String
        Get
            Return _frmImportExcel_mnDefiniranje
        End Get
        Set(value As String)
            _frmImportExcel_mnDefiniranje = value
            NotifyPropertyChanged("frmImportExcel_mnDefiniranje")
        End Set
    End Property
    Public Property frmImportExcel_PorezneStope() As String
        Get
            Return _frmImportExcel_PorezneStope
        End Get
        Set(value As String)
            _frmImportExcel_PorezneStope = value
            NotifyPropertyChanged("frmImportExcel_PorezneStope")
        End Set
    End Property
    ''' <summary>
    ''' The marked-rows and all-rows captions are independent. The upper-case SVE in
    ''' frmImportExcel_PromijeniSVERedove is part of its name and its notification string.
    ''' </summary>
    Public Property frmImportExcel_PromijeniOznaceneRedove() As String
        Get
            Return _frmImportExcel_PromijeniOznaceneRedove
        End Get
        Set(value As String)
            _frmImportExcel_PromijeniOznaceneRedove = value
            NotifyPropertyChanged("frmImportExcel_PromijeniOznaceneRedove")
        End Set
    End Property
    Public Property frmImportExcel_PromijeniSVERedove() As String
        Get
            Return _frmImportExcel_PromijeniSVERedove
        End Get
        Set(value As String)
            _frmImportExcel_PromijeniSVERedove = value
            NotifyPropertyChanged("frmImportExcel_PromijeniSVERedove")
        End Set
    End Property
    ''' <summary>
    ''' These context-menu captions for deleting columns, rows and sheets are separate from
    ''' frmImportExcel_BrisiPrazneKolone and frmImportExcel_BrisiPrazneRedove. Each pair must be
    ''' assigned on its own.
    ''' </summary>
    Public Property frmImportExcel_tMnBrisiKolone() As String
        Get
            Return _frmImportExcel_tMnBrisiKolone
        End Get
        Set(value As String)
            _frmImportExcel_tMnBrisiKolone = value
            NotifyPropertyChanged("frmImportExcel_tMnBrisiKolone")
        End Set
    End Property
    Public Property frmImportExcel_tMnBrisiRedove() As String
        Get
            Return _frmImportExcel_tMnBrisiRedove
        End Get
        Set(value As String)
            _frmImportExcel_tMnBrisiRedove = value
            NotifyPropertyChanged("frmImportExcel_tMnBrisiRedove")
        End Set
    End Property
    Public Property frmImportExcel_tMnBrisiSheet() As String
        Get
            Return _frmImportExcel_tMnBrisiSheet
        End Get
        Set(value As String)
            _frmImportExcel_tMnBrisiSheet = value
            NotifyPropertyChanged("frmImportExcel_tMnBrisiSheet")
        End Set
    End Property
    Public Property frmImportExcel_UputeZaUvozArtikala() As String
        Get
            Return _frmImportExcel_UputeZaUvozArtikala
        End Get
        Set(value As String)
            _frmImportExcel_UputeZaUvozArtikala = value
            NotifyPropertyChanged("frmImportExcel_UputeZaUvozArtikala")
        End Set
    End Property
    ''' <summary>
    ''' The upper-case name is declared and announced exactly as written. It is separate from
    ''' frmImportExcel_UputeZaUvozArtikala and frmImportExcel_UvozNaSkladiste, so each of the three
    ''' is set on its own.
    ''' </summary>
    Public Property frmImportExcel_UVOZARTIKALA() As String
        Get
            Return _frmImportExcel_UVOZARTIKALA
        End Get
        Set(value As String)
            _frmImportExcel_UVOZARTIKALA = value
            NotifyPropertyChanged("frmImportExcel_UVOZARTIKALA")
        End Set
    End Property
    Public Property frmImportExcel_UvozNaSkladiste() As String
        Get
            Return _frmImportExcel_UvozNaSkladiste
        End Get
        Set(value As String)
            _frmImportExcel_UvozNaSkladiste = value
            NotifyPropertyChanged("frmImportExcel_UvozNaSkladiste")
        End Set
    End Property
    ''' <summary>
    ''' This method caption and the two layout choices after it each have their own field.
    ''' </summary>
    Public Property frmIspisKartica_Metoda() As String
        Get
            Return _frmIspisKartica_Metoda
        End Get
        Set(value As String)
            _frmIspisKartica_Metoda = value
            NotifyPropertyChanged("frmIspisKartica_Metoda")
        End Set
    End Property
    ''' <summary>
    ''' The one-card-per-sheet and all-cards-together captions are stored independently. Assigning
    ''' one raises only its own notification and does not change the other's text.
    ''' </summary>
    Public Property frmIspisKartica_SvakaKarticaNaSvojList() As String
        Get
            Return _frmIspisKartica_SvakaKarticaNaSvojList
        End Get
        Set(value As String)
            _frmIspisKartica_SvakaKarticaNaSvojList = value
            NotifyPropertyChanged("frmIspisKartica_SvakaKarticaNaSvojList")
        End Set
    End Property
    Public Property frmIspisKartica_SveKarticeZajedno() As String
        Get
            Return _frmIspisKartica_SveKarticeZajedno
        End Get
        Set(value As String)
            _frmIspisKartica_SveKarticeZajedno = value
            NotifyPropertyChanged("frmIspisKartica_SveKarticeZajedno")
        End Set
    End Property
End Class

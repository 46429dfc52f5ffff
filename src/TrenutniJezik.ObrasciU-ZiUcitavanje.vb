' Holds the interface texts for a group of entry, list and account forms as string properties that
' raise change notifications, and loads those texts from a local SQLite language database.
' RefreshJezika fills the in-memory language table from Jezici. UcitajJezik then reads the word
' rows for one language ID and writes each value into the property whose name equals the row's
' key, using reflection, and afterwards loads the number words used for amounts. UcitajDefault
' instead resets every writable property to its DefaultValueAttribute text. Each bulk load sets
' _popunjavam to True and clears it in Finally. Derived "_Dvotocka" and "_Veliko" properties
' compute their text from a source field and are notified whenever that source changes.
Imports System.ComponentModel
Imports System.Data.SQLite
Imports System.Reflection

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable
    ''' <summary>
    ''' Every plain text property follows the same pattern: it stores the value in its backing
    ''' field, then raises PropertyChanged with its own name. The name string must match the
    ''' property name exactly, because UcitajJezik finds properties by the database key, and a
    ''' binding only refreshes when the notified name equals the bound property.
    ''' </summary>
    Public Property frmUnosNarudzbenice_UcitavanjeArtikala As String
        Get
            Return _frmUnosNarudzbenice_UcitavanjeArtikala
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_UcitavanjeArtikala = value
            ' Any value, including Nothing or an empty string, is stored and notified without a
            ' check.
            NotifyPropertyChanged("frmUnosNarudzbenice_UcitavanjeArtikala")
        End Set
    End Property
    Public Property frmUnosNarudzbenice_VrijediDana As String
        Get
            Return _frmUnosNarudzbenice_VrijediDana
        End Get
        Set(value As String)
            _frmUnosNarudzbenice_VrijediDana = value
            NotifyPropertyChanged("frmUnosNarudzbenice_VrijediDana")
            ' The derived "_Dvotocka" property reads this same field, so it is notified here too.
            ' Without this second call, a control bound to the colon form would keep showing the
            ' previous language's text.
            NotifyPropertyChanged("frmUnosNarudzbenice_VrijediDana_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' This is a derived label text: the source text followed by " :". For example, a source value
    ''' of "Abc" reads as "Abc :". If the field is Nothing, VB's &amp; operator treats it as empty
    ''' and the result is " :". The setter is empty, so writes are discarded, including those made
    ''' by UcitajDefault and by UcitajJezik through reflection. CanWrite is still True for this
    ''' property.
    ''' </summary>
    Public Property frmUnosNarudzbenice_VrijediDana_Dvotocka As String
        Get
            Return _frmUnosNarudzbenice_VrijediDana & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmUnosPartner_Text As String
        Get
            Return _frmUnosPartner_Text
        End Get
        Set(value As String)
            _frmUnosPartner_Text = value
            NotifyPropertyChanged("frmUnosPartner_Text")
        End Set
    End Property
    Public Property frmUnosPartner_DodatniPodatak As String
        Get
            Return _frmUnosPartner_DodatniPodatak
        End Get
        Set(value As String)
            _frmUnosPartner_DodatniPodatak = value
            NotifyPropertyChanged("frmUnosPartner_DodatniPodatak")
        End Set
    End Property
    Public Property frmUnosPartner_Sjediste As String
        Get
            Return _frmUnosPartner_Sjediste
        End Get
        Set(value As String)
            _frmUnosPartner_Sjediste = value
            NotifyPropertyChanged("frmUnosPartner_Sjediste")
        End Set
    End Property
    ''' <summary>
    ''' Checkbox captions are stored as plain strings like every other entry. The control decides
    ''' how to show them.
    ''' </summary>
    Public Property frmUnosPonude_chkPeriodicnaPonuda As String
        Get
            Return _frmUnosPonude_chkPeriodicnaPonuda
        End Get
        Set(value As String)
            _frmUnosPonude_chkPeriodicnaPonuda = value
            NotifyPropertyChanged("frmUnosPonude_chkPeriodicnaPonuda")
        End Set
    End Property
    Public Property frmUnosPonude_TabText As String
        Get
            Return _frmUnosPonude_TabText
        End Get
        Set(value As String)
            _frmUnosPonude_TabText = value
            NotifyPropertyChanged("frmUnosPonude_TabText")
        End Set
    End Property
    Public Property frmUnosPovratnice_BrojPovratnice As String
        Get
            Return _frmUnosPovratnice_BrojPovratnice
        End Get
        Set(value As String)
            _frmUnosPovratnice_BrojPovratnice = value
            NotifyPropertyChanged("frmUnosPovratnice_BrojPovratnice")
            ' This keeps frmUnosPovratnice_BrojPovratnice_Dvotocka in step with the new number
            ' label, because that getter reads this same field.
            NotifyPropertyChanged("frmUnosPovratnice_BrojPovratnice_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' This uses the same colon pattern as the other "_Dvotocka" properties. It has no field of its
    ''' own, so its text changes only when frmUnosPovratnice_BrojPovratnice is set.
    ''' </summary>
    Public Property frmUnosPovratnice_BrojPovratnice_Dvotocka As String
        Get
            Return _frmUnosPovratnice_BrojPovratnice & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmUnosPovratnice_btnSpremi As String
        Get
            Return _frmUnosPovratnice_btnSpremi
        End Get
        Set(value As String)
            _frmUnosPovratnice_btnSpremi = value
            NotifyPropertyChanged("frmUnosPovratnice_btnSpremi")
        End Set
    End Property
    Public Property frmUnosPovratnice_colNabCijena As String
        Get
            Return _frmUnosPovratnice_colNabCijena
        End Get
        Set(value As String)
            _frmUnosPovratnice_colNabCijena = value
            NotifyPropertyChanged("frmUnosPovratnice_colNabCijena")
        End Set
    End Property
    ''' <summary>
    ''' Each TabText property is a separate key with its own field. Two forms with similar names
    ''' still need separate rows in the word table.
    ''' </summary>
    Public Property frmUnosPovratniceDobavljacu_TabText As String
        Get
            Return _frmUnosPovratniceDobavljacu_TabText
        End Get
        Set(value As String)
            _frmUnosPovratniceDobavljacu_TabText = value
            NotifyPropertyChanged("frmUnosPovratniceDobavljacu_TabText")
        End Set
    End Property
    Public Property frmUnosPovratniceKupcu_chkGenerirajPovratniceDobavljacu As String
        Get
            Return _frmUnosPovratniceKupcu_chkGenerirajPovratniceDobavljacu
        End Get
        Set(value As String)
            _frmUnosPovratniceKupcu_chkGenerirajPovratniceDobavljacu = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_chkGenerirajPovratniceDobavljacu")
        End Set
    End Property
    Public Property frmUnosPovratniceKupcu_colChkPovrat As String
        Get
            Return _frmUnosPovratniceKupcu_colChkPovrat
        End Get
        Set(value As String)
            _frmUnosPovratniceKupcu_colChkPovrat = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_colChkPovrat")
        End Set
    End Property
    Public Property frmUnosPovratniceKupcu_Label3 As String
        Get
            Return _frmUnosPovratniceKupcu_Label3
        End Get
        Set(value As String)
            _frmUnosPovratniceKupcu_Label3 = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_Label3")
        End Set
    End Property
    Public Property frmUnosPovratniceKupcu_NaTemeljuDokumenta As String
        Get
            Return _frmUnosPovratniceKupcu_NaTemeljuDokumenta
        End Get
        Set(value As String)
            _frmUnosPovratniceKupcu_NaTemeljuDokumenta = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_NaTemeljuDokumenta")
            ' This raises the notification for the colon variant as well, so both bindings update
            ' together.
            NotifyPropertyChanged("frmUnosPovratniceKupcu_NaTemeljuDokumenta_Dvotocka")
        End Set
    End Property
    Public Property frmUnosPovratniceKupcu_NaTemeljuDokumenta_Dvotocka As String
        Get
            Return _frmUnosPovratniceKupcu_NaTemeljuDokumenta & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmUnosPovratniceKupcu_TabText As String
        Get
            Return _frmUnosPovratniceKupcu_TabText
        End Get
        Set(value As String)
            _frmUnosPovratniceKupcu_TabText = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_TabText")
        End Set
    End Property
    Public Property frmUnosProdajaRate_btnSpremi As String
        Get
            Return _frmUnosProdajaRate_btnSpremi
        End Get
        Set(value As String)
            _frmUnosProdajaRate_btnSpremi = value
            NotifyPropertyChanged("frmUnosProdajaRate_btnSpremi")
        End Set
    End Property
    Public Property frmUnosProdajaRate_DatumPocetak As String
        Get
            Return _frmUnosProdajaRate_DatumPocetak
        End Get
        Set(value As String)
            _frmUnosProdajaRate_DatumPocetak = value
            NotifyPropertyChanged("frmUnosProdajaRate_DatumPocetak")
        End Set
    End Property
    Public Property frmUnosProdajaRate_IzradaRata As String
        Get
            Return _frmUnosProdajaRate_IzradaRata
        End Get
        Set(value As String)
            _frmUnosProdajaRate_IzradaRata = value
            NotifyPropertyChanged("frmUnosProdajaRate_IzradaRata")
            ' This notifies the derived colon text that is built from the same field.
            NotifyPropertyChanged("frmUnosProdajaRate_IzradaRata_Dvotocka")
        End Set
    End Property
    Public Property frmUnosProdajaRate_IzradaRata_Dvotocka As String
        Get
            Return _frmUnosProdajaRate_IzradaRata & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmUnosProdajaRate_Label6 As String
        Get
            Return _frmUnosProdajaRate_Label6
        End Get
        Set(value As String)
            _frmUnosProdajaRate_Label6 = value
            NotifyPropertyChanged("frmUnosProdajaRate_Label6")
        End Set
    End Property
    Public Property frmUnosProdajaRate_RateDefiniranjePravila As String
        Get
            Return _frmUnosProdajaRate_RateDefiniranjePravila
        End Get
        Set(value As String)
            _frmUnosProdajaRate_RateDefiniranjePravila = value
            NotifyPropertyChanged("frmUnosProdajaRate_RateDefiniranjePravila")
        End Set
    End Property
    Public Property frmUnosProdajaRate_Uvecanje As String
        Get
            Return _frmUnosProdajaRate_Uvecanje
        End Get
        Set(value As String)
            _frmUnosProdajaRate_Uvecanje = value
            NotifyPropertyChanged("frmUnosProdajaRate_Uvecanje")
            ' This raises the notification for frmUnosProdajaRate_Uvecanje_Dvotocka, which appends
            ' " :" to this value on every read.
            NotifyPropertyChanged("frmUnosProdajaRate_Uvecanje_Dvotocka")
        End Set
    End Property
    Public Property frmUnosProdajaRate_Uvecanje_Dvotocka As String
        Get
            Return _frmUnosProdajaRate_Uvecanje & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmUnosRacuna_btnSpremi As String
        Get
            Return _frmUnosRacuna_btnSpremi
        End Get
        Set(value As String)
            _frmUnosRacuna_btnSpremi = value
            NotifyPropertyChanged("frmUnosRacuna_btnSpremi")
        End Set
    End Property
    Public Property frmUnosRacuna_lbBroj As String
        Get
            Return _frmUnosRacuna_lbBroj
        End Get
        Set(value As String)
            _frmUnosRacuna_lbBroj = value
            NotifyPropertyChanged("frmUnosRacuna_lbBroj")
            ' The lbBroj label and its colon variant share one field, so both names are notified.
            NotifyPropertyChanged("frmUnosRacuna_lbBroj_Dvotocka")
        End Set
    End Property
    Public Property frmUnosRacuna_lbBroj_Dvotocka As String
        Get
            Return _frmUnosRacuna_lbBroj & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmUnosRacuna_TabText As String
        Get
            Return _frmUnosRacuna_TabText
        End Get
        Set(value As String)
            _frmUnosRacuna_TabText = value
            NotifyPropertyChanged("frmUnosRacuna_TabText")
        End Set
    End Property
    ''' <summary>
    ''' A property name taken from a WinText key follows the same rule as the others: the Sta key in
    ''' Rijeci must spell it exactly.
    ''' </summary>
    Public Property frmUnosSkladista_WinTextGrupaPartnera As String
        Get
            Return _frmUnosSkladista_WinTextGrupaPartnera
        End Get
        Set(value As String)
            _frmUnosSkladista_WinTextGrupaPartnera = value
            NotifyPropertyChanged("frmUnosSkladista_WinTextGrupaPartnera")
        End Set
    End Property
    Public Property frmUnosSkladista_WinTextSkladiste As String
        Get
            Return _frmUnosSkladista_WinTextSkladiste
        End Get
        Set(value As String)
            _frmUnosSkladista_WinTextSkladiste = value
            NotifyPropertyChanged("frmUnosSkladista_WinTextSkladiste")
        End Set
    End Property
    Public Property frmUnosSkladista_Label1 As String
        Get
            Return _frmUnosSkladista_Label1
        End Get
        Set(value As String)
            _frmUnosSkladista_Label1 = value
            NotifyPropertyChanged("frmUnosSkladista_Label1")
        End Set
    End Property
    Public Property frmUnosSkladista_Label2 As String
        Get
            Return _frmUnosSkladista_Label2
        End Get
        Set(value As String)
            _frmUnosSkladista_Label2 = value
            NotifyPropertyChanged("frmUnosSkladista_Label2")
        End Set
    End Property
    Public Property frmUnosUlazniRacun_DobavljacBrojRacun As String
        Get
            Return _frmUnosUlazniRacun_DobavljacBrojRacun
        End Get
        Set(value As String)
            _frmUnosUlazniRacun_DobavljacBrojRacun = value
            NotifyPropertyChanged("frmUnosUlazniRacun_DobavljacBrojRacun")
            ' This keeps the colon form of the supplier invoice number label current after a
            ' language change.
            NotifyPropertyChanged("frmUnosUlazniRacun_DobavljacBrojRacun_Dvotocka")
        End Set
    End Property
    Public Property frmUnosUlazniRacun_DobavljacBrojRacun_Dvotocka As String
        Get
            Return _frmUnosUlazniRacun_DobavljacBrojRacun & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmUnosUlazniRacun_TabText As String
        Get
            Return _frmUnosUlazniRacun_TabText
        End Get
        Set(value As String)
            _frmUnosUlazniRacun_TabText = value
            NotifyPropertyChanged("frmUnosUlazniRacun_TabText")
        End Set
    End Property
    ''' <summary>
    ''' This is a separate key from frmUnosUlazniRacun_TabText above. Each has its own field and
    ''' notification name.
    ''' </summary>
    Public Property frmUnosUlaznogRacuna_TabText As String
        Get
            Return _frmUnosUlaznogRacuna_TabText
        End Get
        Set(value As String)
            _frmUnosUlaznogRacuna_TabText = value
            NotifyPropertyChanged("frmUnosUlaznogRacuna_TabText")
        End Set
    End Property
    ''' <summary>
    ''' The upper-case part of the name is kept as it stands. The Sta key in Rijeci has to use the
    ''' same spelling, because property lookup by reflection is case-sensitive.
    ''' </summary>
    Public Property frmUnosUplata_ISPLATA As String
        Get
            Return _frmUnosUplata_ISPLATA
        End Get
        Set(value As String)
            _frmUnosUplata_ISPLATA = value
            NotifyPropertyChanged("frmUnosUplata_ISPLATA")
        End Set
    End Property
    Public Property frmUnosUplata_Label4 As String
        Get
            Return _frmUnosUplata_Label4
        End Get
        Set(value As String)
            _frmUnosUplata_Label4 = value
            NotifyPropertyChanged("frmUnosUplata_Label4")
        End Set
    End Property
    Public Property frmUnosUplata_UPLATA As String
        Get
            Return _frmUnosUplata_UPLATA
        End Get
        Set(value As String)
            _frmUnosUplata_UPLATA = value
            NotifyPropertyChanged("frmUnosUplata_UPLATA")
        End Set
    End Property
    Public Property frmUnosUsluga_NovaSifra As String
        Get
            Return _frmUnosUsluga_NovaSifra
        End Get
        Set(value As String)
            _frmUnosUsluga_NovaSifra = value
            NotifyPropertyChanged("frmUnosUsluga_NovaSifra")
        End Set
    End Property
    Public Property frmUnosValute_btnSpremi As String
        Get
            Return _frmUnosValute_btnSpremi
        End Get
        Set(value As String)
            _frmUnosValute_btnSpremi = value
            NotifyPropertyChanged("frmUnosValute_btnSpremi")
        End Set
    End Property
    Public Property frmUnosValute_SifraValute As String
        Get
            Return _frmUnosValute_SifraValute
        End Get
        Set(value As String)
            _frmUnosValute_SifraValute = value
            NotifyPropertyChanged("frmUnosValute_SifraValute")
        End Set
    End Property
    Public Property frmUnosZiro_lbBrojRacuna As String
        Get
            Return _frmUnosZiro_lbBrojRacuna
        End Get
        Set(value As String)
            _frmUnosZiro_lbBrojRacuna = value
            NotifyPropertyChanged("frmUnosZiro_lbBrojRacuna")
            ' This also refreshes the colon form of the account number label.
            NotifyPropertyChanged("frmUnosZiro_lbBrojRacuna_Dvotocka")
        End Set
    End Property
    Public Property frmUnosZiro_lbBrojRacuna_Dvotocka As String
        Get
            Return _frmUnosZiro_lbBrojRacuna & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmUnosZiro_PocetnoStanje As String
        Get
            Return _frmUnosZiro_PocetnoStanje
        End Get
        Set(value As String)
            _frmUnosZiro_PocetnoStanje = value
            NotifyPropertyChanged("frmUnosZiro_PocetnoStanje")
            ' This notifies the derived colon text for the opening balance label.
            NotifyPropertyChanged("frmUnosZiro_PocetnoStanje_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The colon text is computed on every read from _frmUnosZiro_PocetnoStanje, so it can never
    ''' differ from the source.
    ''' </summary>
    Public Property frmUnosZiro_PocetnoStanje_Dvotocka As String
        Get
            Return _frmUnosZiro_PocetnoStanje & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmUnosZiro_PoslovnaBanka As String
        Get
            Return _frmUnosZiro_PoslovnaBanka
        End Get
        Set(value As String)
            _frmUnosZiro_PoslovnaBanka = value
            NotifyPropertyChanged("frmUnosZiro_PoslovnaBanka")
        End Set
    End Property
    Public Property frmUnosZiro_SpremiRacun As String
        Get
            Return _frmUnosZiro_SpremiRacun
        End Get
        Set(value As String)
            _frmUnosZiro_SpremiRacun = value
            NotifyPropertyChanged("frmUnosZiro_SpremiRacun")
        End Set
    End Property
    ''' <summary>
    ''' A tooltip text is loaded and notified the same way as a caption.
    ''' </summary>
    Public Property frmUsluge_BrisanjeToolTip As String
        Get
            Return _frmUsluge_BrisanjeToolTip
        End Get
        Set(value As String)
            _frmUsluge_BrisanjeToolTip = value
            NotifyPropertyChanged("frmUsluge_BrisanjeToolTip")
        End Set
    End Property
    Public Property frmUsluge_btnPopisExcel As String
        Get
            Return _frmUsluge_btnPopisExcel
        End Get
        Set(value As String)
            _frmUsluge_btnPopisExcel = value
            NotifyPropertyChanged("frmUsluge_btnPopisExcel")
        End Set
    End Property
    Public Property frmUsluge_btnSpremiPdf As String
        Get
            Return _frmUsluge_btnSpremiPdf
        End Get
        Set(value As String)
            _frmUsluge_btnSpremiPdf = value
            NotifyPropertyChanged("frmUsluge_btnSpremiPdf")
        End Set
    End Property
    Public Property frmUsluge_btnSpremiWord As String
        Get
            Return _frmUsluge_btnSpremiWord
        End Get
        Set(value As String)
            _frmUsluge_btnSpremiWord = value
            NotifyPropertyChanged("frmUsluge_btnSpremiWord")
        End Set
    End Property
    Public Property frmUsluge_chkJednaka As String
        Get
            Return _frmUsluge_chkJednaka
        End Get
        Set(value As String)
            _frmUsluge_chkJednaka = value
            NotifyPropertyChanged("frmUsluge_chkJednaka")
        End Set
    End Property
    Public Property frmUsluge_FiltriranjePopisa As String
        Get
            Return _frmUsluge_FiltriranjePopisa
        End Get
        Set(value As String)
            _frmUsluge_FiltriranjePopisa = value
            NotifyPropertyChanged("frmUsluge_FiltriranjePopisa")
        End Set
    End Property
    Public Property frmUsluge_KnjigaPrometaPDF As String
        Get
            Return _frmUsluge_KnjigaPrometaPDF
        End Get
        Set(value As String)
            _frmUsluge_KnjigaPrometaPDF = value
            NotifyPropertyChanged("frmUsluge_KnjigaPrometaPDF")
        End Set
    End Property
    Public Property frmUsluge_KnjigaPrometaWord As String
        Get
            Return _frmUsluge_KnjigaPrometaWord
        End Get
        Set(value As String)
            _frmUsluge_KnjigaPrometaWord = value
            NotifyPropertyChanged("frmUsluge_KnjigaPrometaWord")
        End Set
    End Property
    Public Property frmUsluge_lnkKnjigaPrometaUsluga As String
        Get
            Return _frmUsluge_lnkKnjigaPrometaUsluga
        End Get
        Set(value As String)
            _frmUsluge_lnkKnjigaPrometaUsluga = value
            NotifyPropertyChanged("frmUsluge_lnkKnjigaPrometaUsluga")
        End Set
    End Property
    Public Property frmUsluge_lnkPopisUsluga As String
        Get
            Return _frmUsluge_lnkPopisUsluga
        End Get
        Set(value As String)
            _frmUsluge_lnkPopisUsluga = value
            NotifyPropertyChanged("frmUsluge_lnkPopisUsluga")
        End Set
    End Property
    Public Property frmUsluge_ManjaOd As String
        Get
            Return _frmUsluge_ManjaOd
        End Get
        Set(value As String)
            _frmUsluge_ManjaOd = value
            NotifyPropertyChanged("frmUsluge_ManjaOd")
        End Set
    End Property
    Public Property frmUsluge_NazivUsluge As String
        Get
            Return _frmUsluge_NazivUsluge
        End Get
        Set(value As String)
            _frmUsluge_NazivUsluge = value
            NotifyPropertyChanged("frmUsluge_NazivUsluge")
        End Set
    End Property
    Public Property frmUsluge_NovaUsluga As String
        Get
            Return _frmUsluge_NovaUsluga
        End Get
        Set(value As String)
            _frmUsluge_NovaUsluga = value
            NotifyPropertyChanged("frmUsluge_NovaUsluga")
        End Set
    End Property
    Public Property frmUsluge_SifraUsluge As String
        Get
            Return _frmUsluge_SifraUsluge
        End Get
        Set(value As String)
            _frmUsluge_SifraUsluge = value
            NotifyPropertyChanged("frmUsluge_SifraUsluge")
        End Set
    End Property
    Public Property frmUsluge_VecaOd As String
        Get
            Return _frmUsluge_VecaOd
        End Get
        Set(value As String)
            _frmUsluge_VecaOd = value
            NotifyPropertyChanged("frmUsluge_VecaOd")
        End Set
    End Property
    Public Property frmZirac_FiltrirajPodatke As String
        Get
            Return _frmZirac_FiltrirajPodatke
        End Get
        Set(value As String)
            _frmZirac_FiltrirajPodatke = value
            NotifyPropertyChanged("frmZirac_FiltrirajPodatke")
        End Set
    End Property
    Public Property frmZirac_Filtriranje As String
        Get
            Return _frmZirac_Filtriranje
        End Get
        Set(value As String)
            _frmZirac_Filtriranje = value
            NotifyPropertyChanged("frmZirac_Filtriranje")
        End Set
    End Property
    Public Property frmZirac_Isplate As String
        Get
            Return _frmZirac_Isplate
        End Get
        Set(value As String)
            _frmZirac_Isplate = value
            NotifyPropertyChanged("frmZirac_Isplate")
            ' The upper-case variant is derived from this field, so it is notified here as well.
            NotifyPropertyChanged("frmZirac_Isplate_Veliko")
        End Set
    End Property

    ''' <summary>
    ''' This returns the source text converted to upper case with the current culture's rules.
    ''' Unlike the "_Dvotocka" properties, reading it while _frmZirac_Isplate is Nothing raises
    ''' NullReferenceException, because ToUpper is called on the field itself. The empty setter
    ''' discards any write.
    ''' </summary>
    Public Property frmZirac_Isplate_Veliko As String
        Get
            Return _frmZirac_Isplate.ToUpper
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmZirac_PopisUplataIsplata As String
        Get
            Return _frmZirac_PopisUplataIsplata
        End Get
        Set(value As String)
            _frmZirac_PopisUplataIsplata = value
            NotifyPropertyChanged("frmZirac_PopisUplataIsplata")
        End Set
    End Property
    Public Property frmZirac_Racun As String
        Get
            Return _frmZirac_Racun
        End Get
        Set(value As String)
            _frmZirac_Racun = value
            NotifyPropertyChanged("frmZirac_Racun")
        End Set
    End Property
    Public Property frmZirac_Sve As String
        Get
            Return _frmZirac_Sve
        End Get
        Set(value As String)
            _frmZirac_Sve = value
            NotifyPropertyChanged("frmZirac_Sve")
        End Set
    End Property
    Public Property frmZirac_Uplate As String
        Get
            Return _frmZirac_Uplate
        End Get
        Set(value As String)
            _frmZirac_Uplate = value
            NotifyPropertyChanged("frmZirac_Uplate")
            ' This refreshes frmZirac_Uplate_Veliko, which upper-cases this same field on every
            ' read.
            NotifyPropertyChanged("frmZirac_Uplate_Veliko")
        End Set
    End Property
    ''' <summary>
    ''' This works like frmZirac_Isplate_Veliko: it upper-cases the current field value, and it
    ''' throws if the field has not been set yet.
    ''' </summary>
    Public Property frmZirac_Uplate_Veliko As String
        Get
            Return _frmZirac_Uplate.ToUpper
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmZirac_Vrsta As String
        Get
            Return _frmZirac_Vrsta
        End Get
        Set(value As String)
            _frmZirac_Vrsta = value
            NotifyPropertyChanged("frmZirac_Vrsta")
            ' This notifies the colon variant, which reads the same field.
            NotifyPropertyChanged("frmZirac_Vrsta_Dvotocka")
        End Set
    End Property
    Public Property frmZirac_Vrsta_Dvotocka As String
        Get
            Return _frmZirac_Vrsta & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property frmZirac_ZiroRacuni As String
        Get
            Return _frmZirac_ZiroRacuni
        End Get
        Set(value As String)
            _frmZirac_ZiroRacuni = value
            NotifyPropertyChanged("frmZirac_ZiroRacuni")
        End Set
    End Property
    Public Property frmZirac_Novi As String
        Get
            Return _frmZirac_Novi
        End Get
        Set(value As String)
            _frmZirac_Novi = value
            NotifyPropertyChanged("frmZirac_Novi")
        End Set
    End Property
    Public Property frmZirac_PopisZiroRacuna As String
        Get
            Return _frmZirac_PopisZiroRacuna
        End Get
        Set(value As String)
            _frmZirac_PopisZiroRacuna = value
            NotifyPropertyChanged("frmZirac_PopisZiroRacuna")
        End Set
    End Property
    ''' <summary>
    ''' This returns the ID of the language flagged as the default (Osnovni = 1) in TablaJezici. If
    ''' no row matches, indexing (0) throws, and the Catch returns -1. It also returns -1 if the ID
    ''' cannot be converted to Integer.
    ''' </summary>
    Public Function DajIDJezikOsnovni() As Integer

        Try
            ' When several rows carry Osnovni = 1, the first one in table order wins.
            Return CInt(TablaJezici.Select("Osnovni = 1")(0)("ID"))
        Catch ex As Exception
            Return -1
        End Try

    End Function

    ''' <summary>
    ''' This is the same lookup as DajIDJezikOsnovni, but it returns the default language's name. It
    ''' returns an empty string when no row is flagged or the lookup fails.
    ''' </summary>
    Public Function DajNazivJezikOsnovni() As String

        Try
            Return TablaJezici.Select("Osnovni = 1")(0)("Naziv").ToString

        Catch ex As Exception
            Return String.Empty
        End Try

    End Function

    ''' <summary>
    ''' This resets all texts to the defaults declared on the properties, without touching the
    ''' database.
    ''' </summary>
    Public Function UcitajDefault() As Byte

        Try
            ' The flag stays True for the whole reflection pass. Finally resets it, even if
            ' enumeration fails.
            _popunjavam = True
            ' This covers the public properties of the runtime type, and so includes those
            ' declared in the other parts of this partial class.
            For Each p As PropertyInfo In Me.GetType.GetProperties()

                ' Read-only properties are skipped. For a property without DefaultValueAttribute,
                ' the attribute lookup yields Nothing. Reading .Value then throws inside the inner
                ' Try, and that property is simply left as it was.
                If p IsNot Nothing AndAlso p.CanWrite AndAlso TypeDescriptor.GetProperties(Me)(p.Name).Attributes.Count > 0 Then
                    'DefaultValueAttribute
                    Try
                        ' The default value is converted with ToString before it is assigned, so a
                        ' non-string default such as 5 becomes "5". A default of Nothing throws on
                        ' ToString and is skipped. Derived "_Dvotocka" and "_Veliko" properties
                        ' pass this check too, but their empty setters ignore the value.
                        p.SetValue(Me, CType(TypeDescriptor.GetProperties(Me)(p.Name).Attributes(GetType(DefaultValueAttribute)), DefaultValueAttribute).Value.ToString, Nothing)
                    Catch ex As Exception
                    End Try
                End If
            Next
        Catch ex As Exception
        Finally
            _popunjavam = False
        End Try

    End Function
    ''' <summary>
    ''' This returns the declared default text for one property name. It returns an empty string
    ''' when the name is unknown (the descriptor lookup gives Nothing), when the property has no
    ''' DefaultValueAttribute, or when the default is Nothing. In each of these cases the exception
    ''' is swallowed.
    ''' </summary>
    Public Function PropertyDajDefaultValue(_PropertyName As String) As String
        Dim _s As String = String.Empty

        Try
            _s = CType(TypeDescriptor.GetProperties(Me)(_PropertyName).Attributes(GetType(DefaultValueAttribute)), DefaultValueAttribute).Value.ToString
        Catch ex As Exception
        End Try

        Return _s
    End Function
    ''' <summary>
    ''' This rebuilds the cached language list in _TablicaJezici from the Jezici table. UcitajJezik
    ''' depends on that list when it reads Veznik.
    ''' </summary>
    Public Function RefreshJezika() As Byte

        Using sqlConn As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                _popunjavam = True
                ' The table is emptied before the query runs, so repeated refreshes do not
                ' duplicate rows.
                _TablicaJezici.Rows.Clear()
                sqlConn.Open()
                ' Values are copied by column position (dtRow(i) = DataReader(i)). The DataTable's
                ' first columns must therefore be in the order ID, Naziv, Osnovni, GID, Veznik. A
                ' different order would store values under the wrong column names.
                Dim DataReader As SQLiteDataReader = New SQLiteCommand("SELECT ID, Naziv, Osnovni, GID, Veznik FROM Jezici", sqlConn).ExecuteReader()
                Dim dtRow As DataRow = Nothing
                While DataReader.Read()
                    dtRow = _TablicaJezici.NewRow()
                    For i As Integer = 0 To DataReader.FieldCount - 1
                        dtRow(i) = DataReader(i)
                    Next
                    _TablicaJezici.Rows.Add(dtRow)
                End While
                DataReader.Close()
                DataReader = Nothing
            Catch ex As Exception

                'Možda nema GID pa probavamo bez njega
                Try
                    ' This fallback selects only the first three columns. GID and Veznik in the
                    ' new rows keep their column defaults.
                    Dim DataReader As SQLiteDataReader = New SQLiteCommand("SELECT ID, Naziv, Osnovni FROM Jezici", sqlConn).ExecuteReader()
                    Dim dtRow As DataRow = Nothing
                    While DataReader.Read()
                        dtRow = _TablicaJezici.NewRow()
                        For i As Integer = 0 To DataReader.FieldCount - 1
                            dtRow(i) = DataReader(i)
                        Next
                        _TablicaJezici.Rows.Add(dtRow)
                    End While
                    DataReader.Close()
                    DataReader = Nothing
                Catch ex1 As Exception

                    ' The message box appears only after both queries have failed. The method
                    ' returns normally afterwards, without rethrowing.
                    MsgBox("Greška kod učitavanja jezika !!!" & vbNewLine & "Opis greške : " _
                   & ex1.Message, MsgBoxStyle.Critical, "Greška")

                End Try

            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                ' The flag is cleared here on every path: success, fallback, or double failure.
                _popunjavam = False
            End Try
        End Using

    End Function

    ''' <summary>
    ''' This reads any public property by name at run time. An unknown name makes GetProperty return
    ''' Nothing, and the GetValue call then throws NullReferenceException. The exception is not
    ''' caught here.
    ''' </summary>
    Public Function GetProperty(info As String) As Object
        Return Me.GetType().GetProperty(info).GetValue(Me, Nothing)
    End Function


    ''' <summary>
    ''' This loads one language. It first picks the conjunction word (Veznik) from the cached list,
    ''' then copies every Rijeci row into the matching property, then loads the number words from
    ''' IznosiGrupe. It falls back to the default language when nothing was read.
    ''' </summary>
    Public Function UcitajJezik(JezikId As Integer) As Byte
        Dim _hasData As Boolean = False


        Using sqlConn As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)

            Try
                _popunjavam = True
                ' The requested ID is recorded before any database access, so it holds even when
                ' loading fails.
                _IDJezik = JezikId

                ' This searches the in-memory list filled by RefreshJezika. If RefreshJezika has
                ' not run, no row matches and Veznik falls back to "i".
                Dim dtJezici() As DataRow = _TablicaJezici.Select("ID = " & JezikId.ToString)
                ' Exactly one match is required. If no row matches, or duplicate IDs give several
                ' matches, the fallback "i" is used.
                If dtJezici.Length = 1 Then
                    Try
                        ' The Catch below handles a list that lacks a Veznik column.
                        _Veznik = dtJezici(0)("Veznik").ToString
                    Catch ex As Exception
                        _Veznik = "i"

                    End Try
                Else
                    _Veznik = "i"

                End If


                sqlConn.Open()

                ' Each Rijeci row pairs a key (Sta) with its text (Vrijednost) for this language.
                ' The ID is an Integer, so the concatenated SQL text is a plain number.
                Dim sqlCmd As SQLiteCommand = New SQLiteCommand("SELECT Sta, Vrijednost FROM Rijeci WHERE IDJezik = " & _IDJezik.ToString, sqlConn)


                Dim DataReader As SQLiteDataReader = sqlCmd.ExecuteReader()

                With DataReader
                    While .Read()
                        ' This is set on the first row read, before the property write. A row that
                        ' then fails still counts as data and blocks the default-language
                        ' fallback.
                        _hasData = True
                        ' The key must be the exact name of a public property. An unknown key
                        ' makes GetProperty return Nothing, and the resulting exception jumps to
                        ' the outer Catch. The message box is shown, and the remaining rows are
                        ' not applied. Rows already read keep their new text.
                        Me.GetType().GetProperty(.Item(0).ToString).SetValue(Me, .Item(1).ToString, Nothing)


                    End While
                    .Close()
                End With


                ' The same command object is reused with new SQL. The previous reader was closed
                ' first, so the connection is free for the next query.
                sqlCmd.CommandText = "SELECT Sto , StoM, Tisuca, TisucaM, Milion, MilionM, Milijarda, MilijardaM FROM IznosiGrupe WHERE IDJezik=" & JezikId.ToString
                ' SingleRow limits the read to the first IznosiGrupe row for this language.
                DataReader = sqlCmd.ExecuteReader(CommandBehavior.SingleRow)


                If DataReader.Read Then
                    For i As Integer = 0 To DataReader.FieldCount - 1

                        ' The column names are used as property names, so Sto, StoM, Tisuca,
                        ' TisucaM, Milion, MilionM, Milijarda and MilijardaM must each exist as
                        ' writable public properties. Each value is passed through ToString, so a
                        ' NULL column becomes an empty string.
                        Me.GetType().GetProperty(DataReader.GetName(i)).SetValue(Me, DataReader(i).ToString, Nothing)
                    Next i

                Else
                    ' u slučaju da nema definirano nikakve grupe, možda bude postavljena samo valuta
                    _Sto = "sto"
                    ' These statements write the fields directly rather than going through
                    ' properties, unlike the reflection path above.
                    _StoM = "stotine"
                    _Tisuca = "tisuća"
                    _TisucaM = "tisuće"
                    _Milion = "milijun"
                    _Milijarda = "milijarda"
                    _MilijardaM = "milijarda"
                    _MilionM = "milijuna"
                End If
                ' The reader is closed before Finally closes the connection.
                DataReader.Close()

            Catch ex As Exception

                ' This reports any failure from the steps above. Properties set before the failure
                ' keep their new values, and the others keep their old ones.
                MsgBox("Greška kod učitavanja jezika !!!" & vbNewLine & "Opis greške : " _
               & ex.Message, MsgBoxStyle.Critical, "Greška")
            Finally
                sqlConn.Close()
                sqlConn.Dispose()
                ' The flag is cleared before the fallback check below, so a fallback load starts
                ' with the flag in its normal state.
                _popunjavam = False
            End Try
        End Using
        ' Falls back only when Rijeci held no row for this language, or when an error came before
        ' the first row, and this is not the default language, which the fallback would load again.
        ' The connection is already closed at this point.
        If _hasData = False AndAlso JezikId <> DajIDJezikOsnovni() Then
            ' If no language is flagged Osnovni = 1, DajIDJezikOsnovni returns -1. Any JezikId
            ' other than -1 then passes the check, so this call still runs.
            UcitajOsnovni()

        End If

    End Function


End Class

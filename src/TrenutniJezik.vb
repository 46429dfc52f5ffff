Imports System.ComponentModel

Partial Public Class TrenutniJezik
   Implements INotifyPropertyChanged
   Implements IDisposable

#Region "Privatni podaci o objektu"
   ''' <summary>
   ''' A class-level Dim declares Private fields, so everything in this region is reachable from
   ''' outside only through members of this class. Each String field here starts as Nothing, not
   ''' as an empty string, until it is assigned. Concatenation treats Nothing as empty text, but
   ''' calling a method such as Length or Trim on an unassigned field throws.
   ''' </summary>
   Dim bOpcijeLokalno As Tipovi.OpcijeLokalno
   Dim bOpcijeTvrtka As Tipovi.OpcijeTvrtka
   Dim _TablicaJezici As DataTable
   Dim _IDJezik As Integer
   ''' <summary>
   ''' This connection is kept as a field, so it lives as long as the instance. The type
   ''' implements IDisposable, so whoever creates an instance should dispose it rather than leave
   ''' the connection to finalization.
   ''' </summary>
   Dim dbBrojevi As SQLite.SQLiteConnection
   'ovdje definiramo sve parametre koji se koriste u ovoj klasi
   ''' <summary>
   ''' This statement continues onto the next line because it breaks after a comma, which needs
   ''' no underscore. Every name in both lines takes the single As String at the end. Removing or
   ''' moving that clause changes the type of all of them.
   ''' </summary>
   Dim _VALUTA_TEXT, _TECAJ_TEXT, _IBAN_TEXT, _SWIFT_TEXT, _OIB_TEXT, _PDV_ID, _BrojRacuna, _BrojPonude, _DevizniRacun, _ZiroRacun, _RobuPredao, _RobuPreuzeo, _DokumentUkupno,
         _RabatUkupno, _PopustUkupno, _PorezUkupno, _IznosUkupno, _PrenosNaSljedecuStranu, _DonosSaPrethodneStrane, _Stranica, _NacinPlacanja, _Storno As String
   ''' <summary>
   ''' This statement follows the same rule. The names on both lines get their type from the
   ''' final As String.
   ''' </summary>
   Dim _PorezKolona, _PorezIznosKolona, _PorezPlusIznosKolona, _Iznos, _IznosIznos, _NabavnaCijena, _CijenaMinusRabat, _RabatIznos, _RabatPosto, _PopustIznos, _PopustPosto, _Cijena,
         _Kolicina, _MjernaJedinica, _KataloskiBroj, _NazivArtikla, _Sifra, _Rbr As String
   'definiramo sve parametre i prevode zajedničkog teksta koji se koristi na obrascima unutar programa, a ne odnosi se na ispis
   ''' <summary>
   ''' An attribute placed before a Dim applies to every variable declared in that statement.
   ''' Here Category covers _Global_Artikli, _Global_Cijena and _KolicinaPoruka alike. Splitting
   ''' the next line into separate statements would leave the later names without it.
   ''' </summary>
   <Category("Sucelje")>
   Dim _Global_Artikli As String, _Global_Cijena As String, _KolicinaPoruka As String
   ''' <summary>
   ''' This attribute applies to both _Global_CistiSve and _Global_Banka, because they share one
   ''' statement.
   ''' </summary>
   <Category("Sucelje")>
   Dim _Global_CistiSve As String, _Global_Banka As String
   'definiramo sve parametre i ispisane tekstove koji se odnose na Ispis
   Dim _GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla As String
   'definiramo sve parametre i prevode koda koji se odnosi na obradu podataka u programu, a ne odnosi se na ispis
   'definiramo parametre i prevode koda koji se odnosi na obrasce
   Dim _frmTraziDetaljnoPartneri_Text As String
   ''' <summary>
   ''' These names contain a double underscore, which is an ordinary part of the identifier. Any
   ''' member that reads them must use the same spelling.
   ''' </summary>
   Dim _frmTraziDetaljnoRacuni_Text As String
   ''' <summary>
   ''' This flag starts as False, like any Boolean field.
   ''' </summary>
   Dim _popunjavam As Boolean
#End Region

   ''' <summary>
   ''' This flag is False until the first disposal. Once it is True it must never be reset,
   ''' because Dispose may be called more than once and every later call has to leave the already
   ''' released resources alone.
   ''' </summary>
   Private disposedValue As Boolean ' To detect redundant calls

End Class

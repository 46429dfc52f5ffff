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
   'definiramo sve parametre i prevode koda koji se odnosi na obradu podataka u programu, a ne odnosi se na ispis
   'definiramo parametre i prevode koda koji se odnosi na obrasce
   Dim _frmTraziDetaljnoPartneri_Text As String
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

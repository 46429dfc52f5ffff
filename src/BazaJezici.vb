' Keeps an in-memory copy of the languages stored in a SQLite database, together with the words
' and number names of one selected language, and writes edits back to that database. The
' constructor builds three DataTables and loads the language list. Assigning IDJezik then loads
' that language's Rijeci rows into TablicaPostavke and its IznosiBroj rows into TablicaBrojevi,
' finds its GID and recomputes JeDefault. Each database call opens its own connection from
' bOpcijeLokalno.ConnectionStringJezici. The shared flag _Popunjavam is set while tables are being
' filled or a write is running, and the Veznik setter and the TablicaBrojevi RowChanged handler
' skip their write-back while it is set.
Imports System.ComponentModel
Imports System.Data.SQLite

Public Class BazaJezici
    Implements IDisposable
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Id of the selected language; it starts at 0, and every SQL filter for the current language
    ''' is built from it.
    ''' </summary>
    Private _IDJezik As Integer
    ''' <summary>
    ''' GID of the selected language, or -1 when the language has none or is not in TablicaJezici;
    ''' DodajJezik and UrediJezik store whatever value it holds.
    ''' </summary>
    Private _GoogleID As Integer
    Private _JeDefault As Boolean
    Private _TablicaPostavke As DataTable
    Private _TablicaJezici As DataTable
    Private _TablicaBrojevi As DataTable
    ''' <summary>
    ''' True while a fill or a database write runs; Veznik and TablaBrojevi_RowChanged check it so
    ''' that freshly loaded values are not written straight back.
    ''' </summary>
    Private _Popunjavam As Boolean
    Private _Veznik As String

    Private bOpcijeLokalno As Tipovi.OpcijeLokalno
    Private bOpcijeTvrtka As Tipovi.OpcijeTvrtka
    ''' <summary>
    ''' The Category and Description attributes on its properties decide which words DodajJezik
    ''' seeds for a new language.
    ''' </summary>
    Private bTrenutniJezik As TrenutniJezik

    ''' <summary>
    ''' Assigning this property has no effect; callers edit its rows in place, and a changed row is
    ''' written to IznosiBroj by TablaBrojevi_RowChanged.
    ''' </summary>
    Public Property TablicaBrojevi As DataTable
        Get
            Return _TablicaBrojevi
        End Get
        Set(value As DataTable)
        End Set
    End Property

    ''' <summary>
    ''' Assigning False only stores the value and notifies; the database and the other rows keep
    ''' their Osnovni values.
    ''' </summary>
    Public Property JeDefault() As Boolean
        Get
            Return _JeDefault
        End Get
        Set(value As Boolean)
            _JeDefault = value
            ' Assigning True makes this language the only default in the database and in
            ' TablicaJezici.
            OdigrajDefault()
            NotifyPropertyChanged("JeDefault")
        End Set
    End Property

    Public Property IDJezik() As Integer
        Get
            Return _IDJezik
        End Get
        Set(value As Integer)
            ' The reload runs only on a real change, so assigning the current value again,
            ' including 0 right after construction, loads nothing.
            If _IDJezik <> value Then
                _IDJezik = value
                NotifyPropertyChanged("IDJezik")
                ' The three steps below all read _IDJezik, which is already set above.
                PopuniJezik()
                NadjiGoogleID()
                ' Example: if the row with Osnovni 1 has ID 4, selecting language 4 gives True and
                ' any other ID gives False; with no default row, -1 is compared, so any
                ' non-negative ID gives False.
                _JeDefault = _IDJezik = DajIDOsnovni()
                NotifyPropertyChanged("JeDefault")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kept only in memory until DodajJezik or UrediJezik writes it; selecting another language
    ''' overwrites the field through NadjiGoogleID.
    ''' </summary>
    Public Property GoogleID() As Integer
        Get
            Return _GoogleID
        End Get
        Set(value As Integer)
            _GoogleID = value
            NotifyPropertyChanged("GoogleID")
        End Set
    End Property

    Public Property TablicaPostavke() As DataTable
        Get
            Return _TablicaPostavke
        End Get
        Set(value As DataTable)
        End Set

    End Property

    Public Property TablicaJezici() As DataTable
        Get
            Return _TablicaJezici
        End Get
        Set(value As DataTable)
        End Set
    End Property

    ''' <summary>
    ''' Returns True when no loaded language has exactly this Naziv; any exception from the filter
    ''' gives False, which is the same answer as for a name already in use.
    ''' </summary>
    Public Function ProvjeriNaziv(strNaziv As String) As Boolean
        Try
            Return (Not _TablicaJezici.Select("Naziv = '" & strNaziv & "'").Length > 0)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Falls back in two steps. Example: rows {ID 1, Osnovni 0, GID 5} and {ID 2, Osnovni 1, GID
    ''' null} make the first lookup fail on the null GID, giving -1, so the fallback returns 5 from
    ''' the first row with a GID. With no rows at all, the result is -1.
    ''' </summary>
    Public Function NadjiOsnovniGoogleID() As Integer
        Dim IntRez As Integer
        Try
            IntRez = _TablicaJezici.Select("Osnovni = 1")(0).Item("GID")
        Catch ex As Exception
            IntRez = -1
        End Try
        If IntRez = -1 Then
            Try
                IntRez = _TablicaJezici.Select("GID IS NOT NULL")(0).Item("GID")
            Catch ex As Exception
                IntRez = -1
            End Try
        End If
        Return IntRez
    End Function

    ''' <summary>
    ''' Reads the word stored under Sta for the first language whose GID equals
    ''' NadjiOsnovniGoogleID, independent of the selected language. When no row matches,
    ''' ExecuteScalar gives Nothing, ToString throws, and the empty catch leaves the empty string.
    ''' </summary>
    Public Function DajOsnovnuRijecZaPrevod(sta As String) As String
        Dim StrRez As String = String.Empty
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                Konekcija.Open()
                Dim Cmd As New SQLiteCommand("SELECT Vrijednost FROM Rijeci WHERE IDJezik = (SELECT ID FROM Jezici WHERE GID =" & NadjiOsnovniGoogleID().ToString & " LIMIT 1) AND Sta = @Sta", Konekcija)
                Cmd.Parameters.AddWithValue("@Sta", sta)
                StrRez = Cmd.ExecuteScalar.ToString
            Catch ex As Exception
            End Try
        End Using
        Return StrRez
    End Function

    ''' <summary>
    ''' sta names the IznosiBroj column to read, for example Tisuca; closing brackets are doubled so
    ''' the name stays inside its bracket quotes. Unlike the word lookup, a failure shows a message
    ''' box before the empty string is returned.
    ''' </summary>
    Public Function DajOsnovniBrojZaPrevod(Broj As Integer, sta As String) As String
        Dim StrRez As String = String.Empty
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                Konekcija.Open()
                StrRez = New SQLiteCommand("SELECT [" & sta.Replace("]", "]]") & "] FROM IznosiBroj WHERE IDJezik = (SELECT ID FROM Jezici WHERE GID =" & NadjiOsnovniGoogleID().ToString & " LIMIT 1) AND Broj = " & Broj.ToString, Konekcija).ExecuteScalar.ToString
            Catch ex As Exception
                MsgBox("Promjena nije uspjela !" & vbCrLf & "Opis greške :" & ex.Message)
            End Try
        End Using
        Return StrRez
    End Function

    ''' <summary>
    ''' Same lookup against IznosiGrupe; there is no Broj filter, so the first row found for the
    ''' default language supplies the chosen column.
    ''' </summary>
    Public Function DajOsnovnuGrupuZaPrevod(sta As String) As String
        Dim StrRez As String = String.Empty
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                Konekcija.Open()
                StrRez = New SQLiteCommand("SELECT [" & sta.Replace("]", "]]") & "] FROM IznosiGrupe WHERE IDJezik =(SELECT ID FROM Jezici WHERE GID =" & NadjiOsnovniGoogleID().ToString & " LIMIT 1)", Konekcija).ExecuteScalar.ToString
            Catch ex As Exception
                MsgBox("Promjena nije uspjela !" & vbCrLf & "Opis greške :" & ex.Message)
            End Try
        End Using
        Return StrRez
    End Function

    ''' <summary>
    ''' Sets the field directly rather than through the GoogleID setter, so no change notification
    ''' is raised; a missing row or a null GID leaves -1.
    ''' </summary>
    Private Function NadjiGoogleID() As Byte
        Try
            _GoogleID = _TablicaJezici.Select("ID = " & _IDJezik.ToString)(0).Item("GID")
        Catch ex As Exception
            _GoogleID = -1
        End Try
    End Function

    ''' <summary>
    ''' Outside a fill, each assignment is written to Jezici at once through OdigrajVeznik; during
    ''' PopuniJezik only the field changes.
    ''' </summary>
    Public Property Veznik() As String
        Get
            Return _Veznik
        End Get
        Set(value As String)
            _Veznik = value
            If Not _Popunjavam Then OdigrajVeznik()
            NotifyPropertyChanged("Veznik")
        End Set
    End Property

    ''' <summary>
    ''' sta picks the column: 3 gives Jedinicno, 2 Tisuca, 1 Milion, 0 Milijarda, and any other
    ''' value gives the empty string. Example: DajStringBroj(7, 2) returns the Tisuca text of the
    ''' row with Broj 7, or the empty string if that row is not loaded.
    ''' </summary>
    Public Function DajStringBroj(Broj As Integer, sta As Integer) As String
        Dim StrRez As String = String.Empty
        Dim RedoviBroj As DataRow()
        Try
            RedoviBroj = _TablicaBrojevi.Select("Broj=" & Broj.ToString)
            Select Case sta
                Case 3
                    StrRez = RedoviBroj(0).Item("Jedinicno").ToString
                Case 2
                    StrRez = RedoviBroj(0).Item("Tisuca").ToString
                Case 1
                    StrRez = RedoviBroj(0).Item("Milion").ToString
                Case 0
                    StrRez = RedoviBroj(0).Item("Milijarda").ToString
            End Select
        Catch ex As Exception
        End Try
        Return StrRez
    End Function

    ''' <summary>
    ''' Writes the current _Veznik to the selected language's Jezici row; _Popunjavam is held while
    ''' this runs and is cleared in Finally even when the update fails.
    ''' </summary>
    Private Function OdigrajVeznik() As Byte
        _Popunjavam = True
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                Konekcija.Open()
                Dim Cmd As New SQLiteCommand(String.Empty, Konekcija)
                Cmd.CommandText = "UPDATE Jezici SET Veznik = @Veznik WHERE ID = " & _IDJezik.ToString
                Cmd.Parameters.AddWithValue("@Veznik", _Veznik)
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Greška kod unosa veznika !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
            Finally
                Konekcija.Close()
                Konekcija.Dispose()
                _Popunjavam = False
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Clears Osnovni on every row and then sets it on the selected one, so at most one language is
    ''' the default afterwards. Example: with IDs 1, 2 and 3 and _IDJezik 2, the rows end as 0, 1,
    ''' 0.
    ''' </summary>
    Private Function OdigrajDefault() As Byte
        _Popunjavam = True
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                Konekcija.Open()
                Dim Cmd As New SQLiteCommand(String.Empty, Konekcija)
                If _JeDefault Then
                    Cmd.CommandText = "UPDATE Jezici SET Osnovni = 0"
                    Cmd.ExecuteNonQuery()
                    Cmd.CommandText = "UPDATE Jezici SET Osnovni = 1 WHERE ID = " & _IDJezik.ToString
                    Cmd.ExecuteNonQuery()
                    ' The local rows follow, so DajIDOsnovni and JeDefault answer the new default.
                    For Each Red As DataRow In _TablicaJezici.Rows
                        Red.Item("Osnovni") = If(CInt(Red.Item("ID")) = _IDJezik, 1, 0)
                    Next
                End If
            Catch ex As Exception
                MsgBox("Greška kod označavanja jezika !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
            Finally
                Konekcija.Close()
                Konekcija.Dispose()
                _Popunjavam = False
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Reloads the selected language: Veznik from its TablicaJezici row, or "i" when that ID is not
    ''' found, then its Rijeci rows and its IznosiBroj rows ordered by Broj. Fields are copied by
    ''' position, so each SELECT column order must match the column order set in
    ''' InicijalizirajTablice.
    ''' </summary>
    Private Function PopuniJezik() As Byte
        Dim Redovi As DataRow()
        Dim NoviRed As DataRow
        Dim Citac As SQLiteDataReader
        ' Set before Veznik is assigned so that the setter does not write the loaded value back to
        ' the database.
        _Popunjavam = True
        Redovi = _TablicaJezici.Select("ID = " & _IDJezik.ToString)
        If Redovi.Length = 1 Then
            Veznik = Redovi(0).Item("Veznik").ToString
        Else
            Veznik = "i"
        End If
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                ' Both tables are emptied before the queries run, so a failed load leaves them
                ' empty rather than holding the previous language's rows.
                _TablicaPostavke.Rows.Clear()
                _TablicaBrojevi.Rows.Clear()
                Konekcija.Open()
                Dim Cmd As New SQLiteCommand("SELECT Sta, Vrijednost, Vrsta FROM Rijeci WHERE IDJezik = " & _IDJezik.ToString, Konekcija)
                Citac = Cmd.ExecuteReader
                NoviRed = Nothing
                With Citac
                    While .Read
                        NoviRed = _TablicaPostavke.NewRow
                        For i = 0 To .FieldCount - 1 ' Petlja po stupcima.
                            NoviRed(i) = Citac(i) ' Dodaj vrijednosti polja NoviRed varijable.   
                        Next
                        _TablicaPostavke.Rows.Add(NoviRed) ' Dodaj red u _TablicaPostavke tablicu.
                    End While
                End With
                Citac.Close()
                Citac = Nothing
                ' Rows added below arrive with DataRowAction.Add, which TablaBrojevi_RowChanged
                ' ignores, so loading numbers never writes them back.
                Cmd.CommandText = "SELECT Broj, Jedinicno, Tisuca, Milion, Milijarda FROM IznosiBroj WHERE IDJezik = " & _IDJezik.ToString & " ORDER BY Broj"
                Citac = Cmd.ExecuteReader
                While Citac.Read
                    NoviRed = _TablicaBrojevi.NewRow
                    For i = 0 To Citac.FieldCount - 1 ' Petlja po stupcima.
                        NoviRed(i) = Citac(i) ' Dodaj vrijednosti polja NoviRed varijable.   
                    Next
                    _TablicaBrojevi.Rows.Add(NoviRed) ' Dodaj red u _TablicaBrojevi tablicu.
                End While
                Citac.Close()
                Citac = Nothing
            Catch ex As Exception
                MsgBox("Greška kod učitavanja jezika !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
            Finally
                Konekcija.Close()
                Konekcija.Dispose()
            End Try
        End Using
        _Popunjavam = False
    End Function

    ''' <summary>
    ''' Loads every Jezici row into TablicaJezici, copying by position into ID, Naziv, Osnovni, GID
    ''' and Veznik. It appends without clearing, and only the constructor calls it. A duplicate
    ''' Naziv breaks the unique constraint, so loading stops at that row with a message box.
    ''' </summary>
    Private Function Popuni() As Byte
        Dim Citac As SQLiteDataReader
        Dim NoviRed As DataRow
        _Popunjavam = True
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                Konekcija.Open()
                Dim Cmd As New SQLiteCommand("SELECT ID, Naziv, Osnovni, GID, Veznik FROM Jezici", Konekcija)
                Citac = Cmd.ExecuteReader
                NoviRed = Nothing
                With Citac
                    While .Read
                        NoviRed = _TablicaJezici.NewRow
                        For i = 0 To .FieldCount - 1 ' Petlja po stupcima.
                            NoviRed(i) = Citac(i) ' Dodaj vrijednosti polja NoviRed varijable.   
                        Next
                        _TablicaJezici.Rows.Add(NoviRed) ' Dodaj red u _TablicaJezici tablicu.
                    End While
                End With
                Citac.Close()
                Citac = Nothing
            Catch ex As Exception
                MsgBox("Greška kod učitavanja jezika !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
            Finally
                Konekcija.Close()
                Konekcija.Dispose()
                _Popunjavam = False
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Builds the three tables; the column order here is the order that Popuni and PopuniJezik fill
    ''' by index. Because Naziv is unique, two languages with the same name cannot both be held in
    ''' memory.
    ''' </summary>
    Private Function InicijalizirajTablice() As Byte
        _TablicaJezici = New DataTable("Jezici")
        With _TablicaJezici.Columns
            .Add("ID", GetType(Integer))
            .Add("Naziv", GetType(String))
            .Item("Naziv").Unique = True
            .Add("Osnovni", GetType(Integer))
            .Add("GID", GetType(Integer))
            .Add("Veznik", GetType(String))
        End With

        _TablicaPostavke = New DataTable("Postavke")
        With _TablicaPostavke.Columns
            .Add("Sta", GetType(String))
            .Add("Vrijednost", GetType(String))
            .Add("Vrsta", GetType(Integer))
        End With

        _TablicaBrojevi = New DataTable("Brojevi")
        With _TablicaBrojevi.Columns
            .Add("Broj", GetType(Integer))
            .Add("Jedinicno", GetType(String))
            .Add("Tisuca", GetType(String))
            .Add("Milion", GetType(String))
            .Add("Milijarda", GetType(String))
        End With
        ' Only TablicaBrojevi is wired for write-back; edits to the other tables stay in memory
        ' unless a method writes them.
        AddHandler _TablicaBrojevi.RowChanged, AddressOf TablaBrojevi_RowChanged
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean = False ' To detect redundant calls

    ''' <summary>
    ''' Disposes TablicaJezici and TablicaPostavke once; disposedValue makes repeat calls do
    ''' nothing, and disposing is not consulted.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
            _TablicaJezici.Dispose()
            _TablicaPostavke.Dispose()
        End If
        disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    ''' <summary>
    ''' Inserts a language named NazivJezika with the current GoogleID and the conjunction "i", then
    ''' seeds it. Number and group names are copied from the language marked Osnovni = 1, and a
    ''' Rijeci row is added for each word property of TrenutniJezik. It ends by selecting the new
    ''' language, which loads what was just seeded. Errors show a message box and give False.
    ''' </summary>
    Public Function DodajJezik(NazivJezika As String) As Boolean
        Dim Rez As Boolean
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                Konekcija.Open()
                ' Set on the field, not through the property, so nothing is written to the
                ' selected language's row before the insert.
                _Veznik = "i"
                Dim Cmd As New SQLiteCommand("INSERT INTO Jezici (Naziv, GID, Veznik) VALUES (@Naziv, @GID, @Veznik)", Konekcija)
                With Cmd.Parameters
                    .AddWithValue("@Naziv", NazivJezika)
                    .AddWithValue("@GID", _GoogleID)
                    .AddWithValue("@Veznik", _Veznik)
                End With
                If Cmd.ExecuteNonQuery > 0 Then
                    ' last_insert_rowid is kept per connection, so it has to run on this same
                    ' connection right after the insert to return the new ID.
                    Cmd.CommandText = "SELECT last_insert_rowid()"
                    Dim rowid As Object = Cmd.ExecuteScalar()
                    If rowid IsNot Nothing AndAlso Not rowid.Equals(DBNull.Value) Then
                        _TablicaJezici.Rows.Add(CInt(rowid), NazivJezika, 0, _GoogleID, _Veznik)

                        ' When no language has Osnovni = 1, the subquery is NULL, no row matches,
                        ' and the new language starts without copied rows.
                        Cmd.CommandText = "INSERT INTO IznosiBroj(IDJezik, Broj, Jedinicno, Tisuca, Milion, Milijarda) " & _
                            "SELECT " & rowid.ToString & ",Broj, Jedinicno, Tisuca, Milion, Milijarda " & _
                            "FROM IznosiBroj WHERE IDJezik = (SELECT ID FROM Jezici WHERE Osnovni = 1)"

                        Cmd.ExecuteNonQuery()
                        Cmd.CommandText = "INSERT INTO IznosiGrupe(IDJezik, Sto, StoM, Tisuca, TisucaM, Milion, MilionM, Milijarda, MilijardaM) " & _
                            "SELECT " & rowid.ToString & ",Sto, StoM, Tisuca, TisucaM, Milion, MilionM, Milijarda, MilijardaM " & _
                            "FROM IznosiGrupe WHERE IDJezik = (SELECT ID FROM Jezici WHERE Osnovni = 1)"
                        Cmd.ExecuteNonQuery()

                        ' The parameters from the first insert stay in the collection; these three
                        ' are added once, and only their values change for each word.
                        Cmd.CommandText = "INSERT INTO Rijeci (IDJezik, Sta, Vrijednost, Vrsta) VALUES (" & rowid.ToString & ", @Sta, @Vrijednost, @Vrsta)"
                        With Cmd.Parameters
                            .Add("@Sta", DbType.String)
                            .Add("@Vrijednost", DbType.String)
                            .Add("@Vrsta", DbType.Int32)
                        End With
                        For Each prop As System.Reflection.PropertyInfo In bTrenutniJezik.GetType().GetProperties()
                            ' A property is seeded only if it is writable, has Category "Rijec"
                            ' and carries a Description attribute; its value comes from
                            ' PropertyDajDefaultValue, and Vrsta is always 0.
                            If prop IsNot Nothing AndAlso prop.CanWrite AndAlso TypeDescriptor.GetProperties(bTrenutniJezik)(prop.Name).Attributes.Count > 0 Then
                                Dim attributeCategory As CategoryAttribute = DirectCast(TypeDescriptor.GetProperties(bTrenutniJezik)(prop.Name).Attributes(GetType(CategoryAttribute)), CategoryAttribute)
                                If attributeCategory IsNot Nothing AndAlso attributeCategory.Category = "Rijec" AndAlso TypeDescriptor.GetProperties(bTrenutniJezik)(prop.Name).Attributes(GetType(DescriptionAttribute)) IsNot Nothing Then
                                    ' A failing word insert is skipped silently, so the new
                                    ' language can end up with fewer words than there are
                                    ' qualifying properties.
                                    Try
                                        With Cmd.Parameters
                                            .Item("@Sta").Value = prop.Name
                                            .Item("@Vrijednost").Value = bTrenutniJezik.PropertyDajDefaultValue(prop.Name)
                                            .Item("@Vrsta").Value = 0
                                        End With
                                        Cmd.ExecuteNonQuery()
                                    Catch ex As Exception

                                    End Try
                                End If
                            End If
                        Next
                        Rez = True
                        ' Selects the new language: its words, numbers and JeDefault are loaded.
                        IDJezik = CInt(rowid)
                    Else
                        Throw New Exception("Unos jezika nije uspio !!!")
                    End If
                Else
                    Throw New Exception("Unos jezika nije uspio !!!")
                End If
            Catch ex As Exception
                MsgBox("Greška kod spremanja jezika !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
            Finally
                Konekcija.Close()
                Konekcija.Dispose()
            End Try
        End Using
        Return Rez
    End Function

    ''' <summary>
    ''' Renames the selected language and stores the current GoogleID for it. TablicaJezici is
    ''' changed only after the database update touched a row, so memory does not show an edit the
    ''' database rejected.
    ''' </summary>
    Public Function UrediJezik(naziv As String) As Boolean
        Dim Rez As Boolean
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                Konekcija.Open()
                Dim Cmd As New SQLiteCommand("UPDATE Jezici SET Naziv = @Naziv, GID = @GID WHERE ID = " & _IDJezik.ToString, Konekcija)
                With Cmd.Parameters
                    .AddWithValue("@Naziv", naziv)
                    .AddWithValue("@GID", _GoogleID)
                End With
                If Cmd.ExecuteNonQuery > 0 Then
                    Rez = True
                Else
                    Throw New Exception("Unos jezika nije uspio !!!")
                End If
            Catch ex As Exception
                MsgBox("Greška kod uređivanja jezika !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
                Rez = False
            Finally
                Konekcija.Close()
                Konekcija.Dispose()
            End Try
        End Using
        If Rez Then
            Dim Redovi As DataRow()
            Redovi = _TablicaJezici.Select("ID = " & _IDJezik.ToString)
            If Redovi.Length = 1 Then
                With Redovi(0)
                    .Item("Naziv") = naziv
                    .Item("GID") = _GoogleID
                End With
            End If
        End If
        Return Rez
    End Function

    ''' <summary>
    ''' Deletes the selected language, then its Rijeci, IznosiBroj and IznosiGrupe rows; the
    ''' dependent deletes run only when the Jezici row existed. _IDJezik and the loaded
    ''' TablicaPostavke and TablicaBrojevi are left as they are.
    ''' </summary>
    Public Function BrisiJezik() As Boolean
        Dim Rez As Boolean
        Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                Konekcija.Open()
                Dim Cmd As New SQLiteCommand("DELETE FROM Jezici WHERE ID = " & _IDJezik.ToString, Konekcija)
                If Cmd.ExecuteNonQuery > 0 Then
                    Cmd.CommandText = "DELETE FROM Rijeci WHERE IDJezik = " & _IDJezik.ToString
                    Cmd.ExecuteNonQuery()
                    Cmd.CommandText = "DELETE FROM IznosiBroj WHERE IDJezik = " & _IDJezik.ToString
                    Cmd.ExecuteNonQuery()
                    Cmd.CommandText = "DELETE FROM IznosiGrupe WHERE IDJezik = " & _IDJezik.ToString
                    Cmd.ExecuteNonQuery()
                    Rez = True
                Else
                    Throw New Exception("Unos jezika nije uspio !!!")
                End If
            Catch ex As Exception
                MsgBox("Greška kod brisanja jezika !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
                Rez = False
            Finally
                Konekcija.Close()
                Konekcija.Dispose()
            End Try
        End Using
        If Rez Then
            Dim Redovi As DataRow()
            Redovi = _TablicaJezici.Select("ID = " & _IDJezik.ToString)
            If Redovi.Length = 1 Then
                _TablicaJezici.Rows.Remove(Redovi(0))
            End If
        End If
        Return Rez
    End Function

    ''' <summary>
    ''' Reads the in-memory table, not the database, which is why OdigrajDefault also updates
    ''' Osnovni there; the result is -1 when no row has Osnovni above 0.
    ''' </summary>
    Public Function DajIDOsnovni() As Integer
        Dim IntOsnovni As Integer = -1
        Try
            IntOsnovni = _TablicaJezici.Select("Osnovni > 0")(0).Item("ID")
        Catch ex As Exception
        End Try
        Return IntOsnovni
    End Function

    ''' <summary>
    ''' Saves one word for the selected language: an existing Sta row is updated, otherwise a new
    ''' row is inserted, and the matching TablicaPostavke row is updated or added. All four
    ''' parameters are bound once and serve the count, the update and the insert alike.
    ''' </summary>
    Public Function SetProperty(Sta As String, Vrijednost As String, Vrsta As Integer) As Boolean
        Dim Rez As Boolean
        If _IDJezik > -1 Then
            Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
                Try
                    Konekcija.Open()
                    Dim Cmd As New SQLiteCommand("SELECT COUNT(*) FROM Rijeci WHERE IDJezik = @IDJezik AND Sta=@Sta", Konekcija)
                    With Cmd.Parameters
                        .AddWithValue("@Vrijednost", Vrijednost)
                        .AddWithValue("@IDJezik", _IDJezik)
                        .AddWithValue("@Vrsta", Vrsta)
                        .AddWithValue("@Sta", Sta)
                    End With
                    Dim RezExec As Object = Cmd.ExecuteScalar()
                    ' A null or missing count is treated like an existing row, so the update path
                    ' runs.
                    If RezExec Is Nothing OrElse RezExec.Equals(DBNull.Value) OrElse CInt(RezExec) > 0 Then
                        Cmd.CommandText = "UPDATE Rijeci SET Vrijednost = @Vrijednost, Vrsta=@Vrsta WHERE IDJezik = @IDJezik AND Sta=@Sta"
                        If Cmd.ExecuteNonQuery > 0 Then
                            Dim redovi As DataRow()
                            ' With SetProperty("X", "abc", 1) this selects Sta = 'X' AND Vrsta=1;
                            ' if the database row was updated but no such local row exists, the
                            ' local table is left unchanged.
                            redovi = _TablicaPostavke.Select("Sta = '" & Sta & "' AND Vrsta=" & Vrsta.ToString)
                            If redovi.Length > 0 Then
                                redovi(0).Item("Vrijednost") = Vrijednost
                            End If
                            Rez = True
                        End If
                    Else
                        Cmd.CommandText = "INSERT INTO Rijeci (Vrijednost, Vrsta, IDJezik, Sta) VALUES (@Vrijednost, @Vrsta, @IDJezik, @Sta)"
                        Dim redovi As DataRow()
                        If Cmd.ExecuteNonQuery = 1 Then
                            redovi = _TablicaPostavke.Select("Sta = '" & Sta & "' AND Vrsta=" & Vrsta.ToString)
                            If redovi.Length > 0 Then
                                redovi(0).Item("Vrijednost") = Vrijednost
                            Else
                                _TablicaPostavke.Rows.Add(Sta, Vrijednost, Vrsta)
                            End If
                            Rez = True
                        Else
                            ' An insert that did not add exactly one row becomes an exception, so
                            ' it reaches the message box and Rez stays False.
                            Throw New Exception(String.Empty)
                        End If
                    End If
                Catch ex As Exception
                    MsgBox("Greška kod spremanja teksta !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
                Finally
                    Konekcija.Close()
                    Konekcija.Dispose()
                End Try
            End Using
        End If
        Return Rez
    End Function

    ''' <summary>
    ''' Reads only the loaded TablicaPostavke, never the database; with no matching Sta and Vrsta,
    ''' the index fails and the empty string is returned.
    ''' </summary>
    Public Function GetProperty(Sta As String, Vrsta As Integer) As String
        Dim StrDef As String = String.Empty
        Try
            StrDef = _TablicaPostavke.Select("Sta = '" & Sta & "' AND Vrsta=" & Vrsta.ToString)(0).Item("Vrijednost").ToString
        Catch ex As Exception
        End Try
        Return StrDef
    End Function

    ''' <summary>
    ''' Sta is the IznosiGrupe column to set, for example Tisuca. An update that changes no row,
    ''' such as for a language without an IznosiGrupe row, is reported and gives False.
    ''' </summary>
    Public Function SetPropertyGrupa(Sta As String, Vrijednost As String) As Boolean
        Dim Rez As Boolean
        If _IDJezik > -1 Then
            Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
                Try
                    Konekcija.Open()
                    Dim Cmd As New SQLiteCommand("UPDATE IznosiGrupe SET [" & Sta.Replace("]", "]]") & "]=@Sta" & "  WHERE IDJezik = " & _IDJezik.ToString, Konekcija)
                    Cmd.Parameters.AddWithValue("@Sta", Vrijednost)
                    If Cmd.ExecuteNonQuery > 0 Then
                        Rez = True
                    Else
                        Throw New Exception(String.Empty)
                    End If
                Catch ex As Exception
                    MsgBox("Greška kod spremanja grupe !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
                Finally
                    Konekcija.Close()
                    Konekcija.Dispose()
                End Try
            End Using
        End If
        Return Rez
    End Function

    ''' <summary>
    ''' Reads straight from the database for the selected language; a null or absent value is
    ''' reported in a message box and gives the empty string.
    ''' </summary>
    Public Function GetPropertyGrupa(Sta As String) As String
        Dim StrDef As String = String.Empty
        If _IDJezik > -1 Then
            Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
                Try
                    Konekcija.Open()
                    Dim IznosGrupa As Object
                    IznosGrupa = New SQLiteCommand("SELECT [" & Sta.Replace("]", "]]") & "] FROM IznosiGrupe WHERE IDJezik = " & _IDJezik.ToString, Konekcija).ExecuteScalar
                    If IznosGrupa IsNot Nothing AndAlso Not IznosGrupa.Equals(DBNull.Value) Then
                        StrDef = IznosGrupa.ToString
                    Else
                        Throw New Exception(String.Empty)
                    End If
                Catch ex As Exception
                    MsgBox("Greška kod spremanja teksta !!!" & vbCrLf & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
                Finally
                    Konekcija.Close()
                    Konekcija.Dispose()
                End Try
            End Using
        End If
        Return StrDef
    End Function

    ''' <summary>
    ''' Writes an edited TablicaBrojevi row back to IznosiBroj for the selected language, matched by
    ''' its Broj. Only DataRowAction.Change is handled, so added or deleted rows stay in memory, and
    ''' nothing is written while _Popunjavam is set.
    ''' </summary>
    Private Sub TablaBrojevi_RowChanged(sender As Object, e As DataRowChangeEventArgs)
        If Not _Popunjavam Then
            If e.Action = DataRowAction.Change Then
                Using Konekcija As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
                    Try
                        Konekcija.Open()
                        Dim Cmd As New SQLiteCommand("UPDATE IznosiBroj SET " &
                                                     "Jedinicno=@Jedinicno, " &
                                                     "Tisuca=@Tisuca, " &
                                                     "Milion=@Milion, " &
                                                     "Milijarda=@Milijarda " &
                                                     "WHERE IDJezik = " & _IDJezik & " AND Broj =" & e.Row.Item("Broj").ToString, Konekcija)
                        With Cmd.Parameters
                            .AddWithValue("@Jedinicno", e.Row.Item("Jedinicno").ToString)
                            .AddWithValue("@Tisuca", e.Row.Item("Tisuca").ToString)
                            .AddWithValue("@Milion", e.Row.Item("Milion").ToString)
                            .AddWithValue("@Milijarda", e.Row.Item("Milijarda").ToString)
                        End With
                        Cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Promjena nije uspjela !" & vbCrLf & "Opis greške :" & ex.Message)
                    End Try
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' The options are stored before TrenutniJezik is built and before any connection is opened,
    ''' and the tables exist before Popuni fills TablicaJezici. No language is selected yet, so
    ''' TablicaPostavke and TablicaBrojevi stay empty until IDJezik gets a value other than 0.
    ''' </summary>
    Public Sub New(inOpcijeLokalno As Tipovi.OpcijeLokalno, inOpcijeTvrtka As Tipovi.OpcijeTvrtka)
        bOpcijeLokalno = inOpcijeLokalno
        bOpcijeTvrtka = inOpcijeTvrtka
        bTrenutniJezik = New TrenutniJezik(bOpcijeLokalno, bOpcijeTvrtka)
        InicijalizirajTablice()
        Popuni()
    End Sub

    ''' <summary>
    ''' Callers raise this after the field is set, so handlers read the new value.
    ''' </summary>
    Private Sub NotifyPropertyChanged(info As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(info))
    End Sub

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class

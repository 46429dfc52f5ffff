' Keeps an in-memory table of the current company's document templates and keeps it in step with
' four SQLite tables, one per template kind, selected by Vrsta 0 to 3. Setting IDFirma reloads
' that table whenever the company changes. Name and ID lookups read only the cached table, while
' DajOpcijeString and UrediPredlozak go straight to the database. Deletes and inserts change the
' database first and touch the cache only when the database call succeeds. Errors are shown with
' MsgBox and reported through default return values such as False, -1 or an empty string.
Imports Tipovi
Imports System.ComponentModel
Imports System.Data.SQLite

Public Class Predlosci

    Implements INotifyPropertyChanged, IDisposable


#Region "Privatne varijable"

    ''' <summary>
    ''' Supplies the connection string used by every query and, in the constructor, the starting
    ''' company ID.
    ''' </summary>
    Private bOpcijeLokalno As OpcijeLokalno
    Private bOpcijeTvrtka As OpcijeTvrtka

    ''' <summary>
    ''' Holds one row per template across all four kinds, with columns ID, Naziv, Osnovni and Vrsta.
    ''' IDs come from separate tables, so the same ID can appear under different kinds; lookups by
    ''' ID therefore also filter on Vrsta.
    ''' </summary>
    Private _TablicaPredlosci As DataTable

    ''' <summary>
    ''' Both fields start at -1, so a starting company ID of -1 never triggers a load and the table
    ''' stays empty until a different ID is set.
    ''' </summary>
    Private _StariIDFirma As Integer = -1
    Private _IDFirma As Integer = -1

#End Region

#Region "Public Dijeljena Svojstva "

    Public Property IDFirma() As Integer
        Get
            Return _IDFirma
        End Get
        Set(value As Integer)

            _IDFirma = value

            ' Reloads only on a real change. Setting 5 and then 5 again loads once, but
            ' PropertyChanged is still raised on both sets.
            If _StariIDFirma <> _IDFirma Then
                PopuniTablicuOpcije()
                _StariIDFirma = _IDFirma
            End If

            NotifyPropertyChanged("IDFirma")
        End Set
    End Property

    Public Property TablicaPredlosci() As DataTable
        Get
            Return _TablicaPredlosci
        End Get
        Set(value As DataTable)
            _TablicaPredlosci = value
            NotifyPropertyChanged("TablicaPredlosci")
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Builds the empty schema and must run before IDFirma is first set, because loading adds rows
    ''' to this table. Osnovni is a Byte, matching the CByte(0) that SpremiPredlozak adds.
    ''' </summary>
    Private Function InicijalizirajTablice() As Byte

        _TablicaPredlosci = New DataTable("Predlosci")
        With _TablicaPredlosci.Columns
            .Add("ID", GetType(Integer))
            .Add("Naziv", GetType(String))
            .Add("Osnovni", GetType(Byte))
            .Add("Vrsta", GetType(Integer))
        End With

    End Function


    Public Function DajNazivPredlozak(IDPredlozak As Integer, VrstaPredlozak As Integer) As String

        Dim nazivPred As String = String.Empty
        ' Uses the DataTable filter syntax, so the numbers are inlined as literals. Returns the
        ' first match or an empty string.
        Dim pronadjeniPred() As DataRow = _TablicaPredlosci.Select("ID =" & IDPredlozak.ToString & " AND Vrsta = " & VrstaPredlozak.ToString)

        If Not pronadjeniPred Is Nothing AndAlso pronadjeniPred.Length > 0 Then
            nazivPred = pronadjeniPred(0)("Naziv").ToString
        Else
            nazivPred = String.Empty
        End If

        Return nazivPred

    End Function

    ''' <summary>
    ''' Returns True when no cached template of the given kind already has this name. Apostrophes
    ''' are doubled for the filter literal, so O'Brien becomes 'O''Brien'. Comparison follows the
    ''' DataTable's CaseSensitive setting, which is off by default.
    ''' </summary>
    Public Function MozeNazivPredlozak(NazivPredlozak As String, VrstaPredlozak As Integer) As Boolean

        Dim moguceIme As Boolean = True
        Dim pronadjeniPred() As DataRow = _TablicaPredlosci.Select("Naziv ='" & NazivPredlozak.Replace("'", "''") & "' AND Vrsta = " & VrstaPredlozak.ToString)

        If Not pronadjeniPred Is Nothing AndAlso pronadjeniPred.Length > 0 Then
            moguceIme = False
        Else
            moguceIme = True
        End If

        Return moguceIme

    End Function


    ''' <summary>
    ''' Returns -1 when the name is not found for that kind; otherwise it returns the first matching
    ''' ID.
    ''' </summary>
    Public Function DajIDPoNazivu(NazivPredlozak As String, VrstaPredlozak As Integer) As Integer

        Dim ID As Integer = -1

        Dim pronadjeniPred() As DataRow = _TablicaPredlosci.Select("Naziv ='" & NazivPredlozak.Replace("'", "''") & "' AND Vrsta = " & VrstaPredlozak.ToString)

        If Not pronadjeniPred Is Nothing AndAlso pronadjeniPred.Length > 0 Then
            ID = CInt(pronadjeniPred(0)("ID"))
        End If

        Return ID

    End Function


    ''' <summary>
    ''' The table name comes from Vrsta. A value outside 0 to 3 leaves no table name, so the
    ''' statement fails, the message is shown and False is returned.
    ''' </summary>
    Public Function BrisiPredlozak(IDPredlozak As Integer, VrstaPredlozak As Integer) As Boolean

        Dim uspjesno As Boolean

        Using vezaBaza As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try

                vezaBaza.Open()

                Dim sqlNaredba As String = "DELETE FROM "
                Select Case VrstaPredlozak
                    Case 0
                        sqlNaredba &= " PredlozakNarudzbenica "
                    Case 1
                        sqlNaredba &= " PredlozakPonuda "
                    Case 2
                        sqlNaredba &= " PredlozakOtpremnica "
                    Case 3
                        sqlNaredba &= " PredlozakFaktura "
                End Select
                sqlNaredba &= " WHERE ID=" & IDPredlozak.ToString

                ' ExecuteNonQuery returns the number of deleted rows, and any positive count
                ' counts as success.
                Dim brojac As Integer = New SQLiteCommand(sqlNaredba, vezaBaza).ExecuteNonQuery()

                If brojac > 0 Then
                    uspjesno = True
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                vezaBaza.Close()
            End Try
        End Using

        If uspjesno Then

            ' The cached row is removed only after the database delete succeeds, and only when
            ' exactly one cached row matches.
            Dim pronadjeniPred() As DataRow = _TablicaPredlosci.Select("Vrsta = " & VrstaPredlozak.ToString & " AND ID = " & IDPredlozak.ToString)
            If pronadjeniPred.Length = 1 Then
                _TablicaPredlosci.Rows.Remove(pronadjeniPred(0))
            End If

        End If

        Return uspjesno

    End Function


    ''' <summary>
    ''' The ID arrives as a string and is bound as a parameter. Success requires exactly one updated
    ''' row. The cache is not touched because it holds no Opcije column.
    ''' </summary>
    Public Function UrediPredlozak(IDPredlozak As String, VrstaPredlozak As Integer, OpcijePredlozak As String) As Boolean

        Dim uspjesno As Boolean

        Using vezaBaza As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try

                vezaBaza.Open()

                Dim sqlNaredba As String = "UPDATE  "
                Select Case VrstaPredlozak
                    Case 0
                        sqlNaredba &= " PredlozakNarudzbenica "
                    Case 1
                        sqlNaredba &= " PredlozakPonuda "
                    Case 2
                        sqlNaredba &= " PredlozakOtpremnica "
                    Case 3
                        sqlNaredba &= " PredlozakFaktura "
                End Select
                sqlNaredba &= " SET Opcije = @Opcije WHERE ID=@ID"

                Dim naredba As New SQLiteCommand(sqlNaredba, vezaBaza)
                naredba.Parameters.AddWithValue("@Opcije", OpcijePredlozak)
                naredba.Parameters.AddWithValue("@ID", IDPredlozak)

                Dim brojac As Integer = naredba.ExecuteNonQuery()

                If brojac = 1 Then
                    uspjesno = True
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                vezaBaza.Close()
            End Try
        End Using

        Return uspjesno

    End Function

    ''' <summary>
    ''' Name and options are bound as parameters, while the company ID is inlined. The trailing
    ''' SELECT last_insert_rowid() in the same command makes ExecuteScalar yield the new row's ID.
    ''' </summary>
    Public Function SpremiPredlozak(NazivPredlozak As String, VrstaPredlozak As Integer, OpcijePredlozak As String) As Integer

        Dim ID As Integer = -1

        Using vezaBaza As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try

                vezaBaza.Open()

                Dim sqlNaredba As String = "INSERT INTO "
                Dim lastId As Object
                Select Case VrstaPredlozak
                    Case 0
                        sqlNaredba &= " PredlozakNarudzbenica "
                    Case 1
                        sqlNaredba &= " PredlozakPonuda "
                    Case 2
                        sqlNaredba &= " PredlozakOtpremnica "
                    Case 3
                        sqlNaredba &= " PredlozakFaktura "
                End Select
                sqlNaredba &= "(Naziv, Opcije, IDFirma) VALUES (@Naziv, @Opcije," &
                    IDFirma.ToString & ");SELECT last_insert_rowid()"

                Dim naredba As New SQLiteCommand(sqlNaredba, vezaBaza)
                naredba.Parameters.AddWithValue("@Naziv", NazivPredlozak)
                naredba.Parameters.AddWithValue("@Opcije", OpcijePredlozak)

                lastId = naredba.ExecuteScalar()
                ' If the scalar is Nothing, ID stays -1 and no cached row is added.
                If lastId IsNot Nothing Then ID = CInt(lastId)


            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                vezaBaza.Close()
            End Try
        End Using

        If ID > -1 Then
            ' The new row is cached as non-default (Osnovni 0), with values in the same column
            ' order as the table schema.
            _TablicaPredlosci.Rows.Add(ID, NazivPredlozak, CByte(0), VrstaPredlozak)
        End If

        Return ID

    End Function


    ''' <summary>
    ''' Reads a template's options by ID and kind. When no row exists and UcitajOsnovni is True, it
    ''' falls back to a company-wide query. Returns an empty string if nothing is found or an error
    ''' occurs.
    ''' </summary>
    Public Function DajOpcijeString(IDPredlozak As Integer, VrstaPredlozak As Integer, Optional UcitajOsnovni As Boolean = False) As String

        Dim opcijeString As String = String.Empty

        Using vezaBaza As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try

                vezaBaza.Open()

                Dim sqlNaredba As String = "SELECT Opcije FROM "
                Dim tmpNaredba As SQLiteCommand
                Dim tmpValue As Object

                Select Case VrstaPredlozak
                    Case 0
                        sqlNaredba &= " PredlozakNarudzbenica "
                    Case 1
                        sqlNaredba &= " PredlozakPonuda "
                    Case 2
                        sqlNaredba &= " PredlozakOtpremnica "
                    Case 3
                        sqlNaredba &= " PredlozakFaktura "
                End Select
                sqlNaredba &= " WHERE ID = " & IDPredlozak.ToString

                tmpNaredba = New SQLiteCommand(sqlNaredba, vezaBaza)
                tmpValue = tmpNaredba.ExecuteScalar()

                ' ExecuteScalar returns Nothing when the ID matches no row, and only that case
                ' triggers the fallback. A DBNull value is not Nothing, so it turns into an empty
                ' string here.
                If Not tmpValue Is Nothing Then
                    opcijeString = tmpValue.ToString
                Else
                    If UcitajOsnovni Then

                        'Ucitaj osnovni predložak firme
                        sqlNaredba = "SELECT Opcije FROM "
                        Select Case VrstaPredlozak
                            Case 0
                                sqlNaredba &= " PredlozakNarudzbenica "
                            Case 1
                                sqlNaredba &= " PredlozakPonuda "
                            Case 2
                                sqlNaredba &= " PredlozakOtpremnica "
                            Case 3
                                sqlNaredba &= " PredlozakFaktura "
                        End Select
                        ' The fallback takes the current company's default template (Osnovni = 1),
                        ' or its first template when none is marked.
                        sqlNaredba &= " WHERE IDFirma = " & IDFirma.ToString & " ORDER BY Osnovni DESC LIMIT 1"

                        ' The same command object is reused with new text on the still-open
                        ' connection.
                        tmpNaredba.CommandText = sqlNaredba
                        tmpValue = tmpNaredba.ExecuteScalar()

                        If Not tmpValue Is Nothing Then
                            opcijeString = tmpValue.ToString
                        End If

                    End If
                End If


            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                vezaBaza.Close()
            End Try
        End Using

        Return opcijeString

    End Function


#Region "Preuzimanje Predlozaka iz baze"

    ''' <summary>
    ''' Rebuilds the cache from all four tables for _IDFirma in a single UNION ALL query. The
    ''' constant 0 to 3 in each branch becomes the Vrsta column. If an error occurs, the table may
    ''' be empty or partly filled.
    ''' </summary>
    Private Function PopuniTablicuOpcije() As Byte

        ' Clearing first keeps rows from a previous company out of the cache.
        _TablicaPredlosci.Rows.Clear()

        Using VezaBaza As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)

            Try
                VezaBaza.Open()

                'Ucitaj sve predloške
                Dim SqlUpit As String = "SELECT ID, Naziv, Osnovni, 0 FROM PredlozakNarudzbenica " &
                                        "WHERE IDFirma = " & _IDFirma.ToString & " UNION ALL " &
                                        "SELECT ID, Naziv, Osnovni, 1 FROM PredlozakPonuda " &
                                        "WHERE IDFirma = " & _IDFirma.ToString & " UNION ALL " &
                                        "SELECT ID, Naziv, Osnovni, 2 FROM PredlozakOtpremnica " &
                                        "WHERE IDFirma = " & _IDFirma.ToString & " UNION ALL " &
                                        "SELECT ID, Naziv, Osnovni, 3 FROM PredlozakFaktura " &
                                        "WHERE IDFirma = " & _IDFirma.ToString
                Dim Zapisi As SQLiteDataReader = New SQLiteCommand(SqlUpit, VezaBaza).ExecuteReader
                While Zapisi.Read
                    ' Reader columns are added by position, so the SELECT order must match the ID,
                    ' Naziv, Osnovni, Vrsta schema.
                    _TablicaPredlosci.Rows.Add(Zapisi(0), Zapisi(1), Zapisi(2), Zapisi(3))
                End While
                Zapisi.Close()
                Zapisi = Nothing

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                VezaBaza.Close()
            End Try

        End Using

    End Function


#End Region


    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised by both property setters so bound UI elements can refresh.
    ''' </summary>
    Private Sub NotifyPropertyChanged(ByVal info As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(info))
    End Sub


    Private disposedValue As Boolean ' To detect redundant calls

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' No resources are released here; only the flag is set.
        If Not Me.disposedValue Then

        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' The order matters: options must be stored before the table exists, and the table must exist
    ''' before IDFirma is set.
    ''' </summary>
    Public Sub New(inOpcijeLokalno As OpcijeLokalno, inOpcijeTvrtka As OpcijeTvrtka)

        bOpcijeLokalno = inOpcijeLokalno
        bOpcijeTvrtka = inOpcijeTvrtka

        InicijalizirajTablice()

        ' Goes through the property, not the field, so a company ID other than -1 triggers the
        ' first load.
        Me.IDFirma = bOpcijeLokalno.IDTvrtke

    End Sub


End Class

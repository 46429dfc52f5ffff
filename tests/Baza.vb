''' <summary>
''' A new languages database from src/Jezici.sql in its own temporary folder, and the options that
''' point the library at it.
''' </summary>
Public Class Baza
    Implements IDisposable

    Public ReadOnly Mapa As String = Path.Combine(Path.GetTempPath(), "jezici-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Opcije As New Tipovi.OpcijeLokalno
    Public ReadOnly Tvrtka As New Tipovi.OpcijeTvrtka

    Public Sub New(Optional idTvrtke As Integer = 1)
        Directory.CreateDirectory(Mapa)
        Opcije.ConnectionStringJezici = "Data Source=" & Path.Combine(Mapa, "Jezici.sqlite") & ";Version=3;"
        Opcije.IDTvrtke = idTvrtke
        Izvrsi(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Jezici.sql")))
    End Sub

    ''' <summary>
    ''' Runs SQL on the database, with the values as @p0, @p1, ..., and returns the first column of
    ''' the first row.
    ''' </summary>
    Public Function Izvrsi(sql As String, ParamArray vrijednosti As Object()) As Object
        Using veza As New SQLiteConnection(Opcije.ConnectionStringJezici)
            veza.Open()
            Dim naredba As New SQLiteCommand(sql, veza)
            For i As Integer = 0 To vrijednosti.Length - 1
                naredba.Parameters.AddWithValue("@p" & i, If(vrijednosti(i), DBNull.Value))
            Next
            Return naredba.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Adds a language row that is not the default and returns its ID.
    ''' </summary>
    Public Function DodajJezik(naziv As String, Optional gid As Object = Nothing, Optional veznik As String = "i") As Integer
        Return CInt(Izvrsi("INSERT INTO Jezici (Naziv, GID, Veznik) VALUES (@p0, @p1, @p2); SELECT last_insert_rowid()", naziv, gid, veznik))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SQLiteConnection.ClearAllPools()
        Directory.Delete(Mapa, True)
    End Sub

End Class

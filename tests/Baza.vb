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
    ''' Runs SQL on the database and returns the first column of the first row.
    ''' </summary>
    Public Function Izvrsi(sql As String) As Object
        Using veza As New SQLiteConnection(Opcije.ConnectionStringJezici)
            veza.Open()
            Return New SQLiteCommand(sql, veza).ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SQLiteConnection.ClearAllPools()
        Directory.Delete(Mapa, True)
    End Sub

End Class

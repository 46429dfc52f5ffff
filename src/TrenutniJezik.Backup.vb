' Copies the local language SQLite database into a fresh file in the Internet cache folder,
' returning that file's path, or an empty string if opening or copying throws.
Imports System.ComponentModel
Imports System.Data.SQLite
Imports Tipovi

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable

#Region "Baze"

    ''' <summary>
    ''' funkcija za backup lokalne baze u cache 
    ''' </summary>
    Public Function BackupDatabase() As String
        ' Stays empty unless the copy is made, so callers get an empty string on failure.
        Dim sPath As String = String.Empty
        Dim sCache As String = Environment.GetFolderPath(Environment.SpecialFolder.InternetCache)
        ' A new folder cannot hold an old copy, so only an existing folder is checked for a stale
        ' Jezici.sqlite.
        If System.IO.Directory.Exists(sCache & "\INFARKTURIRANJE") = False Then
            System.IO.Directory.CreateDirectory(sCache & "\INFARKTURIRANJE")
        Else
            If System.IO.File.Exists(sCache & "\INFARKTURIRANJE\Jezici.sqlite") = True Then
                System.IO.File.Delete(sCache & "\INFARKTURIRANJE\Jezici.sqlite")
            End If
        End If

        Dim sKopija = sCache & "\INFARKTURIRANJE\Jezici.sqlite"

        Using sqlConnJezici As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)
            Try
                sqlConnJezici.Open()

                ' The data source uses forward slashes, and FailIfMissing=False lets Open create
                ' the empty target file.
                Using sqlConnKopija As New SQLiteConnection(("Data Source=" & sKopija & ";Version=3;New=False;Compress=True;FailIfMissing=False;").Replace("\", "/"))
                    Try
                        sqlConnKopija.Open()
                        ' Page count -1 copies every page of the source main schema in one step,
                        ' with no progress callback.
                        sqlConnJezici.BackupDatabase(sqlConnKopija, "main", "main", -1, Nothing, 0)
                        sqlConnKopija.Close()

                        sqlConnKopija.Open()
                        sqlConnKopija.Close()
                    Catch ex As Exception
                        ' A failed copy goes on to the outer Catch, so no path is returned.
                        Throw
                    Finally
                        sqlConnKopija.Dispose()
                    End Try
                End Using

                sqlConnJezici.Close()
                ' This line runs only after both opens and the backup succeed. Any exception skips
                ' it, and the outer Catch swallows it.
                sPath = sKopija
            Catch ex As Exception
            Finally
                sqlConnJezici.Dispose()
            End Try
        End Using
        Return sPath
    End Function


#End Region


End Class

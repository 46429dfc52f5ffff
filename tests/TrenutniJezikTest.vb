''' <summary>
''' Tests of TrenutniJezik, which holds the selected language's texts, conjunction, number forms and
''' group names as properties, loaded from Rijeci, IznosiBroj and IznosiGrupe. The first instance on
''' an empty database creates the default Hrvatski language; later instances load it. The tests add
''' rows straight through Baza.Izvrsi, then call RefreshJezika or UcitajJezik before checking what
''' the object reads. They also cover built-in defaults, backups and Dispose.
''' </summary>
Public Class TrenutniJezikTest

    Private Const RijecSql As String = "INSERT INTO Rijeci (IDJezik, Sta, Vrijednost, Vrsta) VALUES (@p0, @p1, @p2, 0)"

    ''' <summary>
    ''' The first start makes Hrvatski the only language and the default one, with its words stored.
    ''' A second instance on the same database reuses it, so Jezici still holds one row after both
    ''' are disposed.
    ''' </summary>
    <Fact>
    Public Sub PrviStartStvaraHrvatskiIDrziGa()
        Using baza As New Baza()
            Using prvi As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                Dim id As Integer = CInt(baza.Izvrsi("SELECT ID FROM Jezici WHERE Osnovni = 1 AND Naziv = @p0", "Hrvatski"))
                Assert.NotEqual(0, prvi.IDJezik)
                Assert.Equal(id, prvi.IDJezik)
                Assert.Equal(id, prvi.DajIDJezikOsnovni())
                Assert.Equal("Hrvatski", prvi.DajNazivJezikOsnovni())
                Assert.Equal(1, prvi.TablaJezici.Rows.Count)
                Assert.Equal("i", prvi.Veznik)
                Assert.Equal("RAČUN br. ", baza.Izvrsi("SELECT Vrijednost FROM Rijeci WHERE IDJezik = @p0 AND Sta = @p1", id, "BrojRacuna"))

                Using drugi As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                    Assert.Equal(id, drugi.IDJezik)
                    Assert.Equal("Hrvatski", drugi.DajNazivJezikOsnovni())
                    Assert.Equal("RAČUN br. ", drugi.BrojRacuna)
                End Using
            End Using
            Assert.Equal(1L, baza.Izvrsi("SELECT COUNT(*) FROM Jezici"))
        End Using
    End Sub

    ''' <summary>
    ''' UcitajJezik loads a language's words, conjunction and group names. A language with no words
    ''' falls back to the default one. The default's missing IznosiGrupe row leaves the built-in
    ''' group texts in place, so Milion equals PropertyDajDefaultValue("Milion").
    ''' </summary>
    <Fact>
    Public Sub UcitajJezikPuniTekstoveIGrupeIliSeVracaNaOsnovni()
        Using baza As New Baza()
            Using jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                Dim osnovni As Integer = jezik.IDJezik
                Dim engleski As Integer = baza.DodajJezik("English", 21, "and")
                baza.Izvrsi(RijecSql, engleski, "BrojRacuna", "INVOICE no. ")
                baza.Izvrsi("INSERT INTO IznosiGrupe VALUES (@p0, @p1, @p1, @p2, @p2, @p3, @p3, @p4, @p4)", engleski, "hundred", "thousand", "million", "billion")
                Dim njemacki As Integer = baza.DodajJezik("Deutsch")
                ' Reloads the language list so it includes the two languages added through Baza;
                ' the refresh test shows the list count rising to 2 this way.
                jezik.RefreshJezika()

                jezik.UcitajJezik(engleski)
                Assert.Equal(engleski, jezik.IDJezik)
                Assert.Equal("INVOICE no. ", jezik.BrojRacuna)
                Assert.Equal("and", jezik.Veznik)
                Assert.Equal("thousand", jezik.Tisuca)
                Assert.Equal("million", jezik.Milion)

                ' Deutsch has no texts: the default language, which has no IznosiGrupe row.
                jezik.UcitajJezik(njemacki)
                Assert.Equal(osnovni, jezik.IDJezik)
                Assert.Equal("RAČUN br. ", jezik.BrojRacuna)
                Assert.Equal("tisuća", jezik.Tisuca)
                Assert.Equal("milijun", jezik.Milion)
                Assert.Equal(jezik.PropertyDajDefaultValue("Milion"), jezik.Milion)

                ' The default language with no texts is loaded as it is, not fallen back to again.
                baza.Izvrsi("DELETE FROM Rijeci WHERE IDJezik = @p0", osnovni)
                ' With its words deleted, the default language is still the one loaded, so there
                ' is no second fallback.
                jezik.UcitajJezik(osnovni)
                Assert.Equal(osnovni, jezik.IDJezik)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Derived properties are built from the loaded words: _Dvotocka appends " :" and _Veliko gives
    ''' upper case. Assigning "x" to a derived property does not change what it reads.
    ''' PropertyChanged names raised by loading and by those assignments include the derived names.
    ''' </summary>
    <Fact>
    Public Sub TekstoviIzvedeniOblici_I_GetProperty()
        Using baza As New Baza()
            Using jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                baza.Izvrsi(RijecSql, jezik.IDJezik, "frmZirac_Vrsta", "Tip")
                baza.Izvrsi(RijecSql, jezik.IDJezik, "frmZirac_Isplate", "Isplaćeno")
                baza.Izvrsi(RijecSql, jezik.IDJezik, "Global_ZiroRacun", "Račun")
                baza.Izvrsi(RijecSql, jezik.IDJezik, "Global_lnkPeriodOd", "Od")
                baza.Izvrsi(RijecSql, jezik.IDJezik, "Global_lnkPeriodDo", "Do")
                Dim imena As New List(Of String)
                ' Every PropertyChanged name raised from here on is collected; the assertion turns
                ' the list into a set, so repeats do not matter.
                AddHandler jezik.PropertyChanged, Sub(posiljatelj, e) imena.Add(e.PropertyName)
                jezik.UcitajJezik(jezik.IDJezik)
                jezik.Global_ZiroRacun_Dvotocka = "x"
                jezik.Global_ProdajnaVrijednost_Dvotocka = "x"

                Assert.Equal("Tip :", jezik.frmZirac_Vrsta_Dvotocka)
                Assert.Equal("ISPLAĆENO", jezik.frmZirac_Isplate_Veliko)
                Assert.Equal("Račun", jezik.Global_ZiroRacun)
                Assert.Equal("Račun :", jezik.Global_ZiroRacun_Dvotocka)
                Assert.Subset(New HashSet(Of String)(imena), New HashSet(Of String) From {
                    "Global_ZiroRacun_Dvotocka", "Global_lnkPeriodOd_Dvotocka", "Global_lnkPeriodDo_Dvotocka", "Global_ProdajnaVrijednost_Dvotocka"})
                Assert.Equal("RAČUN br. ", jezik.GetProperty("BrojRacuna"))
                Assert.Equal("Tip", jezik.GetProperty("frmZirac_Vrsta"))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Texts set by property assignment or by SetProperty are saved, and a new instance loads them.
    ''' SetProperty on an existing word leaves exactly one BrojRacuna row.
    ''' </summary>
    <Fact>
    Public Sub SpremljeniTekstSeCitaPriSljedecemStartu()
        Using baza As New Baza()
            Using jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                jezik.FaktureIzradioTekst = "Račun izradio : "
                Assert.True(jezik.SetProperty("BrojRacuna", "R-1 ", 0))
                Assert.True(jezik.SetProperty("frmZirac_Novi", "Novi račun", 0))
                Assert.Equal(1L, baza.Izvrsi("SELECT COUNT(*) FROM Rijeci WHERE Sta = @p0", "BrojRacuna"))
            End Using
            Using jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                Assert.Equal("Račun izradio : ", jezik.FaktureIzradioTekst)
                Assert.Equal("R-1 ", jezik.BrojRacuna)
                Assert.Equal("Novi račun", jezik.frmZirac_Novi)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' DajStringBroj reads the selected language's IznosiBroj row. For the row (2, dva, dvije,
    ''' NULL, dvije): argument 3 gives the third value, 2 the fourth, 1 the NULL fifth (so empty), 0
    ''' the sixth. 4, or a number without a row, gives an empty string.
    ''' </summary>
    <Fact>
    Public Sub DajStringBrojCitaRedTrenutnogJezika()
        Using baza As New Baza()
            Using jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                Dim osnovni As Integer = jezik.IDJezik
                Dim brojSql As String = "INSERT INTO IznosiBroj VALUES (@p0, @p1, @p2, @p3, @p4, @p5)"
                baza.Izvrsi(brojSql, osnovni, 2, "dva", "dvije", Nothing, "dvije")
                Dim engleski As Integer = baza.DodajJezik("English")
                baza.Izvrsi(brojSql, engleski, 2, "two", "two", "two", "two")
                ' English gets a word so that UcitajJezik keeps it instead of falling back to the
                ' default language, whose row would give "dva".
                baza.Izvrsi(RijecSql, engleski, "BrojRacuna", "INVOICE no. ")
                jezik.RefreshJezika()

                Assert.Equal("dva", jezik.DajStringBroj(2, 3))
                Assert.Equal("dvije", jezik.DajStringBroj(2, 2))
                Assert.Equal("", jezik.DajStringBroj(2, 1))
                Assert.Equal("dvije", jezik.DajStringBroj(2, 0))
                Assert.Equal("", jezik.DajStringBroj(3, 3))
                Assert.Equal("", jezik.DajStringBroj(2, 4))

                jezik.UcitajJezik(engleski)
                Assert.Equal("two", jezik.DajStringBroj(2, 3))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' With no language marked Osnovni, DajIDJezikOsnovni returns -1 and DajNazivJezikOsnovni an
    ''' empty string. After English is marked and the list refreshed, both report English.
    ''' </summary>
    <Fact>
    Public Sub OsnovniJezikIRefreshJezika()
        Using baza As New Baza()
            Using jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                Dim engleski As Integer = baza.DodajJezik("English")
                baza.Izvrsi("UPDATE Jezici SET Osnovni = 0")
                jezik.RefreshJezika()
                Assert.Equal(2, jezik.TablaJezici.Rows.Count)
                Assert.Equal(-1, jezik.DajIDJezikOsnovni())
                Assert.Equal("", jezik.DajNazivJezikOsnovni())

                baza.Izvrsi("UPDATE Jezici SET Osnovni = 1 WHERE ID = @p0", engleski)
                jezik.RefreshJezika()
                Assert.Equal(engleski, jezik.DajIDJezikOsnovni())
                Assert.Equal("English", jezik.DajNazivJezikOsnovni())
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' UcitajDefault replaces the loaded texts with built-in defaults without writing them:
    ''' BrojRacuna goes back from "R-1 " to "RAČUN br. " and no Rijeci row appears for
    ''' PonudeIzradioTekst. PropertyDajDefaultValue gives an empty string for a name with no
    ''' default.
    ''' </summary>
    <Fact>
    Public Sub UcitajDefaultNePiseUBazu()
        Using baza As New Baza()
            Using jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                jezik.SetProperty("BrojRacuna", "R-1 ", 0)
                jezik.UcitajJezik(jezik.IDJezik)
                Assert.Equal("R-1 ", jezik.BrojRacuna)

                jezik.UcitajDefault()
                Assert.Equal("RAČUN br. ", jezik.BrojRacuna)
                Assert.Equal("Izradio", jezik.PonudeIzradioTekst)
                Assert.Equal("Izradio", jezik.PropertyDajDefaultValue("PonudeIzradioTekst"))
                Assert.Equal("", jezik.PropertyDajDefaultValue("frmZirac_Vrsta"))
                Assert.Equal(0L, baza.Izvrsi("SELECT COUNT(*) FROM Rijeci WHERE Sta = @p0", "PonudeIzradioTekst"))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' BackupDatabase returns the path of a copy that opens as a SQLite database holding the
    ''' default language. When the copy cannot be written, here because a folder occupies its path,
    ''' it returns an empty string.
    ''' </summary>
    <Fact>
    Public Sub BackupDatabaseKopiraBazu()
        Using baza As New Baza()
            Using jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                Dim putanja As String = jezik.BackupDatabase()
                Assert.NotEqual("", putanja)
                Try
                    Using kopija As New SQLiteConnection("Data Source=" & putanja.Replace("\", "/") & ";Version=3;")
                        kopija.Open()
                        Assert.Equal("Hrvatski", New SQLiteCommand("SELECT Naziv FROM Jezici WHERE Osnovni = 1", kopija).ExecuteScalar())
                    End Using
                Finally
                    ' Pooled connections are cleared before deleting, so no open handle keeps the
                    ' file in use.
                    SQLiteConnection.ClearAllPools()
                    File.Delete(putanja)
                End Try

                ' A copy that cannot be written gives no path.
                Directory.CreateDirectory(putanja)
                Try
                    Assert.Equal("", jezik.BackupDatabase())
                Finally
                    SQLiteConnection.ClearAllPools()
                    Directory.Delete(putanja)
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' DajStringBroj leaves the private dbBrojevi connection open; reflection is used to reach it.
    ''' Dispose closes it and clears TablaJezici, and a second Dispose call does not throw.
    ''' </summary>
    <Fact>
    Public Sub DisposeZatvaraVezuOdDajStringBroj()
        Using baza As New Baza()
            ' No Using block, so the test can call Dispose itself and check the state between the
            ' two calls.
            Dim jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
            jezik.DajStringBroj(1, 3)
            Dim veza As SQLiteConnection = CType(GetType(TrenutniJezik).GetField("dbBrojevi", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(jezik), SQLiteConnection)
            Assert.Equal(ConnectionState.Open, veza.State)

            jezik.Dispose()
            Assert.Equal(ConnectionState.Closed, veza.State)
            Assert.Null(jezik.TablaJezici)
            jezik.Dispose()
        End Using
    End Sub

End Class

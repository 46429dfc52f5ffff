''' <summary>
''' Tests of BazaJezici, which lists languages and reads and edits the words, numbers and group
''' names of the selected one. Each test runs on a fresh Baza, seeded by Pripremi. Pripremi first
''' lets a TrenutniJezik make the default Hrvatski language, then adds number and group rows for it,
''' plus an English language with one word, one number row and one group row. A test then builds a
''' BazaJezici on the same options and picks a language by setting IDJezik. It checks both the
''' object's tables and rows read straight from the database through Baza.Izvrsi, so loaded data and
''' saved changes are verified separately.
''' </summary>
Public Class BazaJeziciTest

    ''' <summary>
    ''' An IznosiBroj row is filled in column order: language ID, the number, then four texts. The
    ''' tests read the third value as Jedinicno and the fourth as Tisuca, and get the fifth for the
    ''' key Milion: DajOsnovniBrojZaPrevod(2, "Milion") gives "dva milijuna".
    ''' </summary>
    Private Const BrojSql As String = "INSERT INTO IznosiBroj VALUES (@p0, @p1, @p2, @p3, @p4, @p5)"
    Private Const GrupaSql As String = "INSERT INTO IznosiGrupe VALUES (@p0, @p1, @p1, @p2, @p2, @p1, @p1, @p1, @p1)"
    ''' <summary>
    ''' Words are stored with Vrsta 0, the same value the tests pass as the last argument of
    ''' GetProperty and SetProperty.
    ''' </summary>
    Private Const RijecSql As String = "INSERT INTO Rijeci (IDJezik, Sta, Vrijednost, Vrsta) VALUES (@p0, @p1, @p2, 0)"

    ''' <summary>
    ''' A database whose default language (Hrvatski, made by the first start) has number and group
    ''' rows, and a second language, English, with a word, a number row and a group row.
    ''' </summary>
    Private Shared Function Pripremi(baza As Baza, ByRef hrvatski As Integer) As Integer
        ' Building and disposing a TrenutniJezik on the empty database is the first start. It
        ' creates the default Hrvatski language and its words, such as "RAČUN br. " for
        ' BrojRacuna. Its ID is handed back through the ByRef argument.
        Using jezik As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
            hrvatski = jezik.IDJezik
        End Using
        ' Hrvatski gets its own number and group rows, so the tests can show that edits made to
        ' English leave these rows unchanged.
        baza.Izvrsi(BrojSql, hrvatski, 2, "dva", "dvije tisuće", "dva milijuna", "dvije milijarde")
        baza.Izvrsi(GrupaSql, hrvatski, "sto", "tisuća")
        ' English is added with GID 21 and the conjunction "and", and is not marked as default, so
        ' Hrvatski stays the only default language.
        Dim engleski As Integer = baza.DodajJezik("English", 21, "and")
        ' English gets exactly one word, so its TablicaPostavke has one row, and adding a word
        ' through SetProperty makes it two.
        baza.Izvrsi(RijecSql, engleski, "BrojRacuna", "INVOICE no. ")
        baza.Izvrsi(BrojSql, engleski, 2, "two", "two thousand", "two million", "two billion")
        baza.Izvrsi(GrupaSql, engleski, "hundred", "thousand")
        Return engleski
    End Function

    ''' <summary>
    ''' The table lists both languages even with none selected. DajIDOsnovni reports Hrvatski
    ''' because it is the only row Pripremi leaves marked as default.
    ''' </summary>
    <Fact>
    Public Sub TablicaJeziciNabrajaJezike()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                Assert.Equal(2, jezici.TablicaJezici.Rows.Count)
                Assert.Equal("English", jezici.TablicaJezici.Select("ID = " & engleski)(0)("Naziv"))
                Assert.Equal(hrvatski, jezici.DajIDOsnovni())
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Setting IDJezik loads that language's words, number rows, conjunction, GID and default flag.
    ''' Switching back to Hrvatski replaces all of them again, so none of English's values remain.
    ''' </summary>
    <Fact>
    Public Sub OdabirJezikaUcitavaNjegovePodatke()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = engleski
                ' English has only the one word from Pripremi, so exactly one row is loaded.
                Assert.Equal(1, jezici.TablicaPostavke.Rows.Count)
                Assert.Equal("INVOICE no. ", jezici.GetProperty("BrojRacuna", 0))
                Assert.Equal("two", jezici.TablicaBrojevi.Rows(0)("Jedinicno"))
                Assert.Equal("and", jezici.Veznik)
                Assert.Equal(21, jezici.GoogleID)
                Assert.False(jezici.JeDefault)

                jezici.IDJezik = hrvatski
                Assert.Equal("RAČUN br. ", jezici.GetProperty("BrojRacuna", 0))
                Assert.Equal("i", jezici.Veznik)
                Assert.Equal(17, jezici.GoogleID)
                Assert.True(jezici.JeDefault)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' DodajJezik adds a language under a name that ProvjeriNaziv reported as free, after which the
    ''' name counts as taken. The new language becomes the selected one and is not the default.
    ''' </summary>
    <Fact>
    Public Sub DodajJezikDodajeIOdabireJezik()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = hrvatski
                Assert.True(jezici.ProvjeriNaziv("Deutsch"))
                Assert.True(jezici.DodajJezik("Deutsch"))
                Assert.False(jezici.ProvjeriNaziv("Deutsch"))
                Assert.False(jezici.ProvjeriNaziv("Hrvatski"))

                Dim njemacki As Integer = CInt(baza.Izvrsi("SELECT ID FROM Jezici WHERE Naziv = @p0", "Deutsch"))
                Assert.Equal(njemacki, jezici.IDJezik)
                Assert.False(jezici.JeDefault)
                ' ExecuteScalar returns COUNT(*) as a 64-bit integer, so the expected value is
                ' written as 46L; a plain 46 would not be equal to the boxed Long. The new
                ' language starts with 46 words, the same number TablicaPostavke loads.
                Assert.Equal(46L, baza.Izvrsi("SELECT COUNT(*) FROM Rijeci WHERE IDJezik = @p0", njemacki))
                Assert.Equal(46, jezici.TablicaPostavke.Rows.Count)
                Assert.Equal("Izradio", jezici.GetProperty("PonudeIzradioTekst", 0))
                ' For the new language, number and group lookups give the Hrvatski texts that
                ' Pripremi stored.
                Assert.Equal("dvije tisuće", jezici.DajStringBroj(2, 2))
                Assert.Equal("tisuća", jezici.GetPropertyGrupa("Tisuca"))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' UrediJezik renames the selected language and also saves the GoogleID that was set before the
    ''' call. Afterwards the old name is free again and the new one is taken.
    ''' </summary>
    <Fact>
    Public Sub UrediJezikMijenjaNazivIGoogleID()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = engleski
                jezici.GoogleID = 22
                Assert.True(jezici.UrediJezik("Engleski"))
                ' A single query checks both the new name and GID 22, so one assertion covers both
                ' saved values.
                Assert.Equal("Engleski", baza.Izvrsi("SELECT Naziv FROM Jezici WHERE ID = @p0 AND GID = 22", engleski))
                Assert.False(jezici.ProvjeriNaziv("Engleski"))
                Assert.True(jezici.ProvjeriNaziv("English"))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' BrisiJezik removes the selected language and its rows in Rijeci, IznosiBroj and IznosiGrupe,
    ''' and reloads TablicaJezici. The rows of Hrvatski are left in place.
    ''' </summary>
    <Fact>
    Public Sub BrisiJezikBriseJezikINjegoveRedove()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = engleski
                Assert.True(jezici.BrisiJezik())
                Assert.Equal(1, jezici.TablicaJezici.Rows.Count)
                ' The four counts are added together in one query, so a leftover English row in
                ' any of the tables makes the sum non-zero.
                Assert.Equal(0L, baza.Izvrsi("SELECT (SELECT COUNT(*) FROM Jezici WHERE ID = @p0) + (SELECT COUNT(*) FROM Rijeci WHERE IDJezik = @p0)" &
                                             " + (SELECT COUNT(*) FROM IznosiBroj WHERE IDJezik = @p0) + (SELECT COUNT(*) FROM IznosiGrupe WHERE IDJezik = @p0)", engleski))
                Assert.Equal(1L, baza.Izvrsi("SELECT COUNT(*) FROM IznosiBroj WHERE IDJezik = @p0", hrvatski))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Setting JeDefault on English makes it the only row with Osnovni = 1, so the flag is moved
    ''' rather than added. Default lookups then follow it: NadjiOsnovniGoogleID gives English's 21
    ''' instead of 17. Switching back shows Hrvatski as not default.
    ''' </summary>
    <Fact>
    Public Sub JeDefaultOznacavaOsnovniJezik()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = engleski
                jezici.JeDefault = True
                Assert.Equal(engleski, CInt(baza.Izvrsi("SELECT ID FROM Jezici WHERE Osnovni = 1")))
                Assert.Equal(1L, baza.Izvrsi("SELECT COUNT(*) FROM Jezici WHERE Osnovni = 1"))
                Assert.Equal(engleski, jezici.DajIDOsnovni())
                Assert.Equal(21, jezici.NadjiOsnovniGoogleID())
                Assert.Equal("INVOICE no. ", jezici.GetProperty("BrojRacuna", 0))
                ' Veznik is changed after the default flag, to show that the conjunction is still
                ' saved to the selected row.
                jezici.Veznik = "plus"
                Assert.Equal("plus", baza.Izvrsi("SELECT Veznik FROM Jezici WHERE ID = @p0", engleski))

                jezici.IDJezik = hrvatski
                Assert.False(jezici.JeDefault)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Each assignment to Veznik is written to the selected language's row at once, with no
    ''' separate save call. Two writes in a row both reach the database.
    ''' </summary>
    <Fact>
    Public Sub VeznikSeSpremaPriSvakojPromjeni()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = engleski
                jezici.Veznik = "plus"
                Assert.Equal("plus", baza.Izvrsi("SELECT Veznik FROM Jezici WHERE ID = @p0", engleski))
                jezici.Veznik = "und"
                Assert.Equal("und", baza.Izvrsi("SELECT Veznik FROM Jezici WHERE ID = @p0", engleski))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' SetProperty updates BrojRacuna, which already exists, and inserts BrojPonude, which is
    ''' missing, for the selected language. Reading BrojPonude with 1 as the last argument gives an
    ''' empty string, so that argument is part of the lookup.
    ''' </summary>
    <Fact>
    Public Sub SetPropertyIGetPropertyUredujuRijeci()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = engleski
                Assert.True(jezici.SetProperty("BrojRacuna", "BILL no. ", 0))
                Assert.True(jezici.SetProperty("BrojPonude", "OFFER no. ", 0))
                Assert.Equal("BILL no. ", jezici.GetProperty("BrojRacuna", 0))
                Assert.Equal("OFFER no. ", jezici.GetProperty("BrojPonude", 0))
                Assert.Equal("", jezici.GetProperty("BrojPonude", 1))
                Assert.Equal(2, jezici.TablicaPostavke.Rows.Count)
                Assert.Equal(2L, baza.Izvrsi("SELECT COUNT(*) FROM Rijeci WHERE IDJezik = @p0", engleski))
                Assert.Equal("BILL no. ", baza.Izvrsi("SELECT Vrijednost FROM Rijeci WHERE IDJezik = @p0 AND Sta = @p1", engleski, "BrojRacuna"))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' A cell edited directly in TablicaBrojevi is saved to IznosiBroj for the selected language
    ''' only, even after a Veznik write; Hrvatski's row keeps its value. A second argument of 2
    ''' reads the Tisuca text.
    ''' </summary>
    <Fact>
    Public Sub UredjeniRedBrojevaSeSpremaIPoslijeVeznika()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = engleski
                jezici.Veznik = "and"
                jezici.TablicaBrojevi.Rows(0)("Tisuca") = "2 thousand"
                Assert.Equal("2 thousand", jezici.DajStringBroj(2, 2))
                ' A second argument of 5 matches no text, and the number 3 has no row. Both give
                ' an empty string rather than an error.
                Assert.Equal("", jezici.DajStringBroj(2, 5))
                Assert.Equal("", jezici.DajStringBroj(3, 3))
                Assert.Equal("2 thousand", baza.Izvrsi("SELECT Tisuca FROM IznosiBroj WHERE IDJezik = @p0", engleski))
                Assert.Equal("dvije tisuće", baza.Izvrsi("SELECT Tisuca FROM IznosiBroj WHERE IDJezik = @p0", hrvatski))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' SetPropertyGrupa changes one column of the selected language's IznosiGrupe row. Other
    ''' columns of that row, and Hrvatski's row, keep their values.
    ''' </summary>
    <Fact>
    Public Sub SetPropertyGrupaIGetPropertyGrupa()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = engleski
                Assert.True(jezici.SetPropertyGrupa("Tisuca", "thousands"))
                Assert.Equal("thousands", jezici.GetPropertyGrupa("Tisuca"))
                Assert.Equal("hundred", jezici.GetPropertyGrupa("Sto"))
                Assert.Equal("tisuća", baza.Izvrsi("SELECT Tisuca FROM IznosiGrupe WHERE IDJezik = @p0", hrvatski))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' While English is selected, the translation helpers read from the default language: texts,
    ''' number forms and group names all come from Hrvatski. An unknown word gives an empty string.
    ''' </summary>
    <Fact>
    Public Sub OsnovniJezikZaPrevod()
        Using baza As New Baza()
            Dim hrvatski As Integer
            Dim engleski As Integer = Pripremi(baza, hrvatski)
            Using jezici As New BazaJezici(baza.Opcije, baza.Tvrtka)
                jezici.IDJezik = engleski
                Assert.Equal(17, jezici.NadjiOsnovniGoogleID())
                Assert.Equal("RAČUN br. ", jezici.DajOsnovnuRijecZaPrevod("BrojRacuna"))
                Assert.Equal("", jezici.DajOsnovnuRijecZaPrevod("NemaTakveRijeci"))
                Assert.Equal("dva milijuna", jezici.DajOsnovniBrojZaPrevod(2, "Milion"))
                Assert.Equal("tisuća", jezici.DajOsnovnuGrupuZaPrevod("Tisuca"))

                ' With no default language, a language that has a GID.
                For Each red As DataRow In jezici.TablicaJezici.Rows
                    ' Only the in-memory TablicaJezici is changed here, not the database, yet the
                    ' result changes from 17 to 21. So NadjiOsnovniGoogleID reads that table: with
                    ' no default and Hrvatski's GID cleared, English's 21 is found.
                    red("Osnovni") = 0
                Next
                jezici.TablicaJezici.Select("ID = " & hrvatski)(0)("GID") = DBNull.Value
                Assert.Equal(21, jezici.NadjiOsnovniGoogleID())
            End Using
        End Using
    End Sub

End Class

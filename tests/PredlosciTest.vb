''' <summary>
''' Tests of Predlosci, which loads and edits document templates kept in one table per kind, each
''' kind chosen by a Vrsta number. The assertions show Vrsta 0 uses PredlozakNarudzbenica, 1 uses
''' PredlozakPonuda and 3 uses PredlozakFaktura. Pripremi puts an order template and an invoice
''' template under company 1, and another invoice template under company 2. Each Predlosci is built
''' on Baza(1), so IDFirma starts at 1 and TablicaPredlosci holds only that company's templates.
''' </summary>
Public Class PredlosciTest

    ''' <summary>
    ''' An order template and an invoice template for company 1, and an invoice template for
    ''' company 2. Returns the ID of company 1's invoice template.
    ''' </summary>
    Private Shared Function Pripremi(baza As Baza) As Integer
        ' This is the first row of its table, so the order template gets ID 1. The company 2
        ' invoice also gets ID 1 in its own table, which the delete test relies on.
        baza.Izvrsi("INSERT INTO PredlozakNarudzbenica (Naziv, Opcije, IDFirma) VALUES (@p0, @p1, @p2)", "Standard", "N1", 1)
        baza.Izvrsi("INSERT INTO PredlozakFaktura (Naziv, Opcije, IDFirma) VALUES (@p0, @p1, @p2)", "Druga", "F2", 2)
        ' Račun is inserted second into the invoice table, so it gets ID 2. The same command
        ' returns that ID through last_insert_rowid.
        Return CInt(baza.Izvrsi("INSERT INTO PredlozakFaktura (Naziv, Opcije, IDFirma) VALUES (@p0, @p1, @p2); SELECT last_insert_rowid()", "Račun", "F1", 1))
    End Function

    ''' <summary>
    ''' Only the current company's templates are loaded, each tagged with its Vrsta. Setting IDFirma
    ''' reloads the list for the new company.
    ''' </summary>
    <Fact>
    Public Sub UcitavaPredloskeTrenutneTvrtke()
        Using baza As New Baza(1)
            Pripremi(baza)
            Using predlosci As New Predlosci(baza.Opcije, baza.Tvrtka)
                Assert.Equal(1, predlosci.IDFirma)
                Assert.Equal(2, predlosci.TablicaPredlosci.Rows.Count)
                Assert.Equal("Standard", predlosci.TablicaPredlosci.Select("Vrsta = 0")(0)("Naziv"))
                Assert.Equal("Račun", predlosci.TablicaPredlosci.Select("Vrsta = 3")(0)("Naziv"))

                predlosci.IDFirma = 2
                Assert.Equal(1, predlosci.TablicaPredlosci.Rows.Count)
                Assert.Equal("Druga", predlosci.TablicaPredlosci.Rows(0)("Naziv"))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' SpremiPredlozak inserts a Vrsta 1 template for the current company and returns its new ID.
    ''' DajIDPoNazivu finds the same ID by name, and the list grows from two templates to three.
    ''' </summary>
    <Fact>
    Public Sub SpremiPredlozakVracaID()
        Using baza As New Baza(1)
            Pripremi(baza)
            Using predlosci As New Predlosci(baza.Opcije, baza.Tvrtka)
                Dim id As Integer = predlosci.SpremiPredlozak("Ponuda A", 1, "P1")
                Assert.True(id > 0)
                Assert.Equal("P1", baza.Izvrsi("SELECT Opcije FROM PredlozakPonuda WHERE ID = @p0 AND IDFirma = @p1 AND Naziv = @p2", id, 1, "Ponuda A"))
                Assert.Equal(id, predlosci.DajIDPoNazivu("Ponuda A", 1))
                Assert.Equal(3, predlosci.TablicaPredlosci.Rows.Count)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' UrediPredlozak takes the ID as text and changes only the options of that template; the order
    ''' template keeps N1. An ID with no row returns False.
    ''' </summary>
    <Fact>
    Public Sub UrediPredlozakMijenjaOpcije()
        Using baza As New Baza(1)
            Dim racun As Integer = Pripremi(baza)
            Using predlosci As New Predlosci(baza.Opcije, baza.Tvrtka)
                Assert.True(predlosci.UrediPredlozak(racun.ToString, 3, "F1-nove"))
                Assert.Equal("F1-nove", predlosci.DajOpcijeString(racun, 3))
                Assert.Equal("N1", predlosci.DajOpcijeString(1, 0))
                Assert.False(predlosci.UrediPredlozak("99", 3, "x"))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Deleting by ID and Vrsta affects only that kind's table. Order template 1 is removed, while
    ''' invoice 1 (Druga) and Račun stay. A second delete finds nothing and returns False.
    ''' </summary>
    <Fact>
    Public Sub BrisiPredlozakBriseSamoTuVrstu()
        Using baza As New Baza(1)
            Dim racun As Integer = Pripremi(baza)
            Using predlosci As New Predlosci(baza.Opcije, baza.Tvrtka)
                ' Both tables hold a template with ID 1.
                Assert.True(predlosci.BrisiPredlozak(1, 0))
                Assert.Equal(0L, baza.Izvrsi("SELECT COUNT(*) FROM PredlozakNarudzbenica"))
                Assert.Equal(2L, baza.Izvrsi("SELECT COUNT(*) FROM PredlozakFaktura"))
                Assert.Equal(1, predlosci.TablicaPredlosci.Rows.Count)
                Assert.Equal("Račun", predlosci.DajNazivPredlozak(racun, 3))
                Assert.False(predlosci.BrisiPredlozak(1, 0))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' For an unknown ID, DajOpcijeString returns an empty string unless the third argument asks
    ''' for a fallback. With it, another template of that kind and company is used: F1, then F0 once
    ''' one is marked Osnovni, F2 for company 2. The result stays empty for a kind the company has
    ''' no template of.
    ''' </summary>
    <Fact>
    Public Sub DajOpcijeStringSOsnovnimIBez()
        Using baza As New Baza(1)
            Dim racun As Integer = Pripremi(baza)
            Using predlosci As New Predlosci(baza.Opcije, baza.Tvrtka)
                Assert.Equal("F1", predlosci.DajOpcijeString(racun, 3))
                Assert.Equal("", predlosci.DajOpcijeString(99, 3))
                Assert.Equal("F1", predlosci.DajOpcijeString(99, 3, True))
                baza.Izvrsi("INSERT INTO PredlozakFaktura (Naziv, Osnovni, Opcije, IDFirma) VALUES (@p0, 1, @p1, 1)", "Osnovni", "F0")
                Assert.Equal("F0", predlosci.DajOpcijeString(99, 3, True))
                predlosci.IDFirma = 2
                Assert.Equal("F2", predlosci.DajOpcijeString(99, 3, True))
                Assert.Equal("", predlosci.DajOpcijeString(99, 1, True))
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Name lookups are made per Vrsta. MozeNazivPredlozak treats a name as free in another kind,
    ''' or when only another company uses it. DajIDPoNazivu returns -1 when no template of that kind
    ''' has the name.
    ''' </summary>
    <Fact>
    Public Sub UpitiPoNazivu()
        Using baza As New Baza(1)
            Dim racun As Integer = Pripremi(baza)
            Using predlosci As New Predlosci(baza.Opcije, baza.Tvrtka)
                Assert.Equal("Račun", predlosci.DajNazivPredlozak(racun, 3))
                Assert.Equal("", predlosci.DajNazivPredlozak(racun, 1))
                Assert.False(predlosci.MozeNazivPredlozak("Račun", 3))
                Assert.True(predlosci.MozeNazivPredlozak("Račun", 0))
                Assert.True(predlosci.MozeNazivPredlozak("Druga", 3))
                Assert.Equal(racun, predlosci.DajIDPoNazivu("Račun", 3))
                Assert.Equal(-1, predlosci.DajIDPoNazivu("Račun", 0))
            End Using
        End Using
    End Sub

End Class

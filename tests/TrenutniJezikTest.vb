Public Class TrenutniJezikTest

    <Fact>
    Public Sub NovaBazaDobivaHrvatskiKojiSeKasnijeUcitava()
        Using baza As New Baza()
            Using prvi As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
            End Using
            Assert.Equal("Hrvatski", baza.Izvrsi("SELECT Naziv FROM Jezici WHERE Osnovni = 1"))
            Assert.Equal("RAČUN br. ", baza.Izvrsi("SELECT Vrijednost FROM Rijeci WHERE Sta = 'BrojRacuna'"))

            Using drugi As New TrenutniJezik(baza.Opcije, baza.Tvrtka)
                Assert.Equal("Hrvatski", drugi.DajNazivJezikOsnovni())
                Assert.Equal("RAČUN br. ", drugi.BrojRacuna)
            End Using
        End Using
    End Sub

End Class

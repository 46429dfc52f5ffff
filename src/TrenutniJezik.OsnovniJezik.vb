Imports System.ComponentModel
Imports System.Data.SQLite
Imports Tipovi

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged
    Implements IDisposable

    ''' <summary>
    ''' Finds the default language with the highest ID among rows with Osnovni = 1 and loads it. If
    ''' there is none, it creates Hrvatski with the standard invoice and offer labels.
    ''' </summary>
    Public Function UcitajOsnovni() As Byte

        ' Becomes True only once _IDJezik holds the ID of a default language, either read from
        ' Jezici or just created. The Catch reads it to decide whether the shorter insert may run.
        ' The check after the Using reads it to decide whether UcitajJezik runs at all.
        Dim bImaOsnovni As Boolean
        ' Set only after the INSERT into Jezici has gone through. From then on, a later failure
        ' must not lead to a second Hrvatski row. The Catch therefore rethrows and shows the
        ' message instead of inserting again.
        Dim bUpisan As Boolean

        ' One connection serves the lookup, the full insert and, from inside the Catch, the
        ' shorter insert. Finally closes it only after the Catch has finished.
        Using sqlConnJezici As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)

            ' Every exception from the lookup or the full insert ends in the Catch below. Whether
            ' it is followed by a second insert or only shown depends on bImaOsnovni and bUpisan
            ' at the moment it was thrown.
            Try
                ' SetProperty skips all writes while this flag is True. It is cleared in the
                ' Finally below whatever happens.
                _popunjavam = True

                ' If opening throws, both flags are still False, so the Catch goes on to the
                ' shorter insert on this same connection. When that also throws, the message shows
                ' the opening error.
                sqlConnJezici.Open()

                ' MAX over no matching rows still returns one row holding NULL. An empty table
                ' therefore gives DBNull here rather than Nothing. bImaOsnovni then keeps its
                ' default False, and the default language is created below.
                Dim sqlComm_ As New SQLiteCommand("SELECT MAX(ID) FROM Jezici WHERE Osnovni = 1", sqlConnJezici)
                ' ExecuteScalar gives the first column of the first row, here the single MAX
                ' value. With rows 3 and 7 marked Osnovni = 1 it yields 7.
                Dim id_ As Object = sqlComm_.ExecuteScalar()

                ' Nothing comes back only when the query returns no row at all, which an aggregate
                ' without GROUP BY does not do. Both Nothing and NULL leave bImaOsnovni False.
                If id_ IsNot Nothing Then
                    If Not id_.Equals(DBNull.Value) Then
                        ' The value arrives as a 64-bit integer and CInt narrows it. An ID beyond
                        ' the Int32 range throws here before bImaOsnovni is set, so the Catch sees
                        ' both flags False.
                        _IDJezik = CInt(id_)
                        bImaOsnovni = True
                    End If
                Else
                    bImaOsnovni = False
                End If

                ' Either the lookup found an ID and only the connector is resolved here, or
                ' nothing was found and the default language is written together with its labels.
                If bImaOsnovni Then
                    ' The connector is looked up in the in-memory table, not in the database, so
                    ' the table must already hold this language's row. With no match or more than
                    ' one match, "i" is used.
                    Dim Redovi() = _TablicaJezici.Select("ID = " & _IDJezik.ToString)
                    ' Exactly one matching row is required. Zero matches means the in-memory table
                    ' does not hold this language; two means the table holds the same ID twice.
                    If Redovi.Length = 1 Then
                        Try
                            ' A NULL Veznik gives an empty string here, not "i". Only a missing
                            ' column throws and falls back.
                            _Veznik = Redovi(0)("Veznik").ToString
                        Catch ex As Exception
                            _Veznik = "i"
                        End Try
                    Else
                        _Veznik = "i"
                    End If
                Else

                    ' No transaction groups these statements, so each one commits on its own. A
                    ' failure partway keeps the rows already written.
                    sqlComm_.CommandText = "INSERT INTO Jezici (Naziv, Osnovni, GId, Veznik) VALUES ('Hrvatski',1, 17,'i')"
                    ' Writes the language row: name Hrvatski, Osnovni 1 so that the next MAX(ID)
                    ' lookup finds it, GId 17, and connector "i".
                    sqlComm_.ExecuteNonQuery()
                    ' From here on, a label failure leaves a Hrvatski row in Jezici with only the
                    ' labels written so far. The Catch then shows the error and no load runs. The
                    ' next call finds this row through the MAX(ID) lookup instead of creating
                    ' another.
                    bUpisan = True

                    ' last_insert_rowid is tracked per connection, so this must run on the same
                    ' connection straight after the INSERT.
                    sqlComm_.CommandText = "SELECT last_insert_rowid()"
                    ' The ID comes back boxed as a 64-bit integer. It is joined into the label
                    ' INSERT text, and then CInt narrows it for the in-memory row and for
                    ' _IDJezik.
                    id_ = sqlComm_.ExecuteScalar()

                    ' Without a readable ID, no label can be linked to the new language, so the
                    ' Else branch throws instead.
                    If id_ IsNot Nothing AndAlso Not id_.Equals(DBNull.Value) Then

                        ' The new ID is joined into the text; it comes from last_insert_rowid, so
                        ' it is an integer. The three parameters are added once. Each block below
                        ' only changes their values before one ExecuteNonQuery writes one label
                        ' row. Every default label has Vrsta 0.
                        sqlComm_.CommandText = "INSERT INTO Rijeci (IDJezik, Sta, Vrijednost, Vrsta) VALUES (" & id_.ToString & ", @Sta, @Vrijednost, @Vrsta)"
                        ' Parameters are added by name, and the named placeholders in the text are
                        ' matched by name, so the order of these Add calls does not matter.
                        With sqlComm_.Parameters
                            .Add("@Sta", Data.DbType.String)
                            .Add("@Vrijednost", Data.DbType.String)
                            .Add("@Vrsta", Data.DbType.Int32)
                        End With

                        With sqlComm_.Parameters
                            ' VB names are not case-sensitive, so .value is the parameter's Value
                            ' property. Sta is the key a label is stored under and Vrijednost its
                            ' text. SetProperty later matches rows by the same language ID and
                            ' key.
                            .Item("@Sta").value = "VALUTA_TEXT"
                            .Item("@Vrijednost").value = "Valuta : "
                            .Item("@Vrsta").value = 0
                        End With
                        ' Each ExecuteNonQuery reuses the one command text. An exception from any
                        ' of them skips the remaining labels and the in-memory row, and goes
                        ' straight to the Catch with bUpisan already True.
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "TECAJ_TEXT"
                            ' The spaces before the colon are part of the stored label.
                            .Item("@Vrijednost").value = "Tečaj   : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        ' Keys are stored exactly as written and mix styles, such as SWIFT_TEXT
                        ' next to ZiroRacun. Any lookup or SetProperty call must use the same
                        ' spelling.
                        With sqlComm_.Parameters
                            .Item("@Sta").value = "SWIFT_TEXT"
                            .Item("@Vrijednost").value = "SWIFT : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "IBAN_TEXT"
                            .Item("@Vrijednost").value = "IBAN : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "OIB_TEXT"
                            .Item("@Vrijednost").value = "OIB : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PDV_ID"
                            .Item("@Vrijednost").value = "PDV ID : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "ZiroRacun"
                            .Item("@Vrijednost").value = "ž.r. "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "BrojRacuna"
                            ' Values with Croatian letters such as Č travel as DbType.String
                            ' parameters. They reach the database as text with no quoting or
                            ' escaping in the SQL.
                            .Item("@Vrijednost").value = "RAČUN br. "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "DevizniRacun"
                            .Item("@Vrijednost").value = "Dev.rčn. : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "BrojPonude"
                            .Item("@Vrijednost").value = "PONUDA br. "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "ValutaPlacanja"
                            .Item("@Vrijednost").value = "Valuta plaćanja : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "DatumIsporuke"
                            .Item("@Vrijednost").value = "Datum isporuke : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "NacinPlacanja"
                            .Item("@Vrijednost").value = "Način plaćanja : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "MB"
                            .Item("@Vrijednost").value = "MB : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            ' From Rbr to RobuPredao, the keys and texts here match the shorter
                            ' set in the Catch one for one, though the order differs there.
                            .Item("@Sta").value = "Rbr"
                            .Item("@Vrijednost").value = "Rbr."
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Sifra"
                            .Item("@Vrijednost").value = "Šifra"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "NazivArtikla"
                            .Item("@Vrijednost").value = "Naziv artikla / usluge"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "MjernaJedinica"
                            .Item("@Vrijednost").value = "Mjera"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Kolicina"
                            .Item("@Vrijednost").value = "Količina"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Cijena"
                            .Item("@Vrijednost").value = "Cijena"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RabatPosto"
                            .Item("@Vrijednost").value = "Rabat (%)"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RabatIznos"
                            .Item("@Vrijednost").value = "Rabat"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PopustPosto"
                            .Item("@Vrijednost").value = "Popust (%)"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PopustIznos"
                            .Item("@Vrijednost").value = "Popust"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "CijenaMinusRabat"
                            .Item("@Vrijednost").value = "Cij.-Rab."
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Iznos"
                            .Item("@Vrijednost").value = "Iznos"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Storno"
                            .Item("@Vrijednost").value = "STORNO"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Stranica"
                            .Item("@Vrijednost").value = "Stranica"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PrenosNaSljedecuStranu"
                            ' The trailing spaces are stored as part of the label.
                            .Item("@Vrijednost").value = "Prijenos na sljedeću stranicu   "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "DonosSaPrethodneStrane"
                            ' The trailing spaces are stored as part of the label.
                            .Item("@Vrijednost").value = "Donos sa prethodne stranice   "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "IznosIznos"
                            .Item("@Vrijednost").value = "IZNOS :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "IznosUkupno"
                            .Item("@Vrijednost").value = "UKUPNO :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PorezUkupno"
                            .Item("@Vrijednost").value = "POREZ :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RabatUkupno"
                            .Item("@Vrijednost").value = "RABAT :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PopustUkupno"
                            .Item("@Vrijednost").value = "POPUST :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "DokumentUkupno"
                            .Item("@Vrijednost").value = "UKUPNO ZA PLATITI :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()
                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RobuPreuzeo"
                            .Item("@Vrijednost").value = "Robu preuzeo :"
                            .Item("@Vrsta").value = 0
                        End With
                        ' Both sets end with RobuPreuzeo and RobuPredao. A label added to this
                        ' list is not written by the shorter insert in the Catch unless it is
                        ' added there as well.
                        sqlComm_.ExecuteNonQuery()
                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RobuPredao"
                            .Item("@Vrijednost").value = "Robu predao :"
                            .Item("@Vrsta").value = 0
                        End With
                        ' By this point 38 label rows have been written for the new language, all
                        ' with Vrsta 0.
                        sqlComm_.ExecuteNonQuery()
                        ' The new language is held as if it had been found above.
                        _TablicaJezici.Rows.Add(CInt(id_), "Hrvatski", 1, 17, "i")
                        ' Rows.Add just above fills columns by position, so its values must follow
                        ' the column order of _TablicaJezici. _IDJezik is assigned only now, after
                        ' every label is in, so an earlier failure leaves it at its previous
                        ' value.
                        _IDJezik = CInt(id_)
                        ' This makes the check after the Using call UcitajJezik with the new ID.
                        bImaOsnovni = True
                    Else
                        ' Thrown when the new ID could not be read. It lands in the Catch below,
                        ' which shows it without a second insert.
                        Throw New Exception("Unos osnovnog jezika nije uspio !!!")
                    End If
                End If
            Catch ex As Exception

                ' The fallback runs only when no default language was found and the insert above
                ' wrote no row; any other failure is shown below. The fallback inserts the
                ' language without GId and Veznik. Its label set is shorter: VALUTA_TEXT,
                ' TECAJ_TEXT and PDV_ID are not written.
                Try
                    ' If a default language was found, or the Jezici row was already written,
                    ' inserting again would create a duplicate. The first exception is therefore
                    ' rethrown into the inner Catch to be shown. Example: a failure while writing
                    ' the tenth label leaves bUpisan True, so only the message appears.
                    If bImaOsnovni OrElse bUpisan Then Throw ex
                    ' This is a new command on the same connection. If Open failed earlier, this
                    ' statement throws as well and the inner Catch shows the first error.
                    Dim sqlComm_ As New SQLiteCommand("INSERT INTO Jezici (Naziv, Osnovni) VALUES ('Hrvatski',1)", sqlConnJezici)
                    ' Inserted without GId and Veznik, so those columns get whatever the table
                    ' gives for omitted values. Osnovni 1 lets the next MAX(ID) lookup find the
                    ' row.
                    sqlComm_.ExecuteNonQuery()

                    ' Same rule as above: this must follow the INSERT on the same connection for
                    ' the ID to belong to the new row.
                    sqlComm_.CommandText = "SELECT last_insert_rowid()"
                    ' The ID is read the same way as in the full path, boxed as a 64-bit integer.
                    Dim id_ As Object = sqlComm_.ExecuteScalar()

                    ' A missing or NULL ID throws into the inner Catch, so no label rows are
                    ' written for an unknown language.
                    If id_ IsNot Nothing AndAlso Not id_.Equals(DBNull.Value) Then
                        ' Same pattern as the full insert: parameters are added once, values
                        ' change per label, and Vrsta stays 0.
                        sqlComm_.CommandText = "INSERT INTO Rijeci (IDJezik, Sta, Vrijednost, Vrsta) VALUES (" & id_.ToString & ", @Sta, @Vrijednost, @Vrsta)"
                        ' This command is new, so the three parameters must be added again before
                        ' any label block sets their values.
                        With sqlComm_.Parameters
                            .Add("@Sta", Data.DbType.String)
                            .Add("@Vrijednost", Data.DbType.String)
                            .Add("@Vrsta", Data.DbType.Int32)
                        End With

                        With sqlComm_.Parameters
                            ' The shorter set writes 35 label rows in all, starting here with
                            ' SWIFT_TEXT.
                            .Item("@Sta").value = "SWIFT_TEXT"
                            .Item("@Vrijednost").value = "SWIFT : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "IBAN_TEXT"
                            .Item("@Vrijednost").value = "IBAN : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "OIB_TEXT"
                            .Item("@Vrijednost").value = "OIB : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "ZiroRacun"
                            .Item("@Vrijednost").value = "ž.r. "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "BrojRacuna"
                            .Item("@Vrijednost").value = "RAČUN br. "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "DevizniRacun"
                            .Item("@Vrijednost").value = "Dev.rčn. : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "BrojPonude"
                            .Item("@Vrijednost").value = "PONUDA br. "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "ValutaPlacanja"
                            .Item("@Vrijednost").value = "Valuta plaćanja : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "DatumIsporuke"
                            .Item("@Vrijednost").value = "Datum isporuke : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "NacinPlacanja"
                            .Item("@Vrijednost").value = "Način plaćanja : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "MB"
                            .Item("@Vrijednost").value = "MB : "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Rbr"
                            .Item("@Vrijednost").value = "Rbr."
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Sifra"
                            .Item("@Vrijednost").value = "Šifra"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "NazivArtikla"
                            .Item("@Vrijednost").value = "Naziv artikla / usluge"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "MjernaJedinica"
                            .Item("@Vrijednost").value = "Mjera"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Kolicina"
                            .Item("@Vrijednost").value = "Količina"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Cijena"
                            .Item("@Vrijednost").value = "Cijena"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RabatPosto"
                            .Item("@Vrijednost").value = "Rabat (%)"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RabatIznos"
                            .Item("@Vrijednost").value = "Rabat"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            ' Here CijenaMinusRabat comes before PopustPosto, whereas the full set
                            ' writes it after PopustIznos. Both sets still hold the same keys from
                            ' Rbr to RobuPredao.
                            .Item("@Sta").value = "CijenaMinusRabat"
                            .Item("@Vrijednost").value = "Cij.-Rab."
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PopustPosto"
                            .Item("@Vrijednost").value = "Popust (%)"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PopustIznos"
                            .Item("@Vrijednost").value = "Popust"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Iznos"
                            .Item("@Vrijednost").value = "Iznos"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Storno"
                            .Item("@Vrijednost").value = "STORNO"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "Stranica"
                            .Item("@Vrijednost").value = "Stranica"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PrenosNaSljedecuStranu"
                            ' The trailing spaces match the full set and are stored as part of the
                            ' text.
                            .Item("@Vrijednost").value = "Prijenos na sljedeću stranicu   "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "DonosSaPrethodneStrane"
                            .Item("@Vrijednost").value = "Donos sa prethodne stranice   "
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "IznosIznos"
                            .Item("@Vrijednost").value = "IZNOS :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "IznosUkupno"
                            .Item("@Vrijednost").value = "UKUPNO :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PorezUkupno"
                            .Item("@Vrijednost").value = "POREZ :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RabatUkupno"
                            .Item("@Vrijednost").value = "RABAT :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "PopustUkupno"
                            .Item("@Vrijednost").value = "POPUST :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "DokumentUkupno"
                            .Item("@Vrijednost").value = "UKUPNO ZA PLATITI :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RobuPreuzeo"
                            .Item("@Vrijednost").value = "Robu preuzeo :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()

                        With sqlComm_.Parameters
                            .Item("@Sta").value = "RobuPredao"
                            .Item("@Vrijednost").value = "Robu predao :"
                            .Item("@Vrsta").value = 0
                        End With
                        sqlComm_.ExecuteNonQuery()
                        ' Three values fill the first three columns by position, and the remaining
                        ' columns get their column defaults. The in-memory row therefore has no
                        ' GId or Veznik, whereas the full path stores 17 and "i".
                        _TablicaJezici.Rows.Add(CInt(id_), "Hrvatski", 1)
                        ' As in the full path, _IDJezik and bImaOsnovni are set last. The load
                        ' after the Using therefore runs only when every label went in.
                        _IDJezik = CInt(id_)
                        bImaOsnovni = True
                    Else
                        ' Lands in the inner Catch, which shows the message and leaves bImaOsnovni
                        ' False.
                        Throw New Exception("Unos osnovnog jezika nije uspio !!!")
                    End If

                Catch ex2 As Exception
                    ' The text shows ex, the first failure, not ex2 from the fallback.
                    MsgBox("Greška kod učitavanja jezika !!!" & vbNewLine &
                           "Opis greške : " & ex.Message,
                           MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly,
                           "Greška")
                    ' Keeps the load below from running after the failure.
                    bImaOsnovni = False
                End Try
            Finally
                ' Close runs on every path, including after the message. End Using disposes the
                ' connection again, and a repeated Dispose has no further effect.
                sqlConnJezici.Close()
                sqlConnJezici.Dispose()

                ' Cleared in Finally so SetProperty writes again even after a failure here.
                _popunjavam = False
            End Try

        End Using

        ' bImaOsnovni is True when the MAX(ID) query found a default language or one was created.
        ' The load runs after the Using, once the connection is closed and _popunjavam is False.
        If bImaOsnovni Then
            ' This call sits outside the Try. An exception from it is not handled by the Catch
            ' blocks above and reaches the caller.
            UcitajJezik(_IDJezik)
        End If


    End Function

    ''' <summary>
    ''' Saves one label for the current language. It updates the label when a row for the key exists
    ''' and inserts one otherwise. It returns True on success. It returns False when skipped, when
    ''' no row changed, or after a shown error.
    ''' </summary>
    Public Function SetProperty(Sta As String, Vrijednost As String, Vrsta As Integer) As Boolean

        ' Writes are skipped, returning False, while UcitajOsnovni is filling or when _IDJezik is
        ' -1 or less.
        If _popunjavam = False And _IDJezik > -1 Then

            ' Each call opens and closes its own connection, so saving many labels opens one
            ' connection per label.
            Using sqlConnJezici As New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)

                Try

                    ' An exception from Open lands in the Catch below. A failed connection
                    ' therefore shows the message and the method returns False.
                    sqlConnJezici.Open()

                    ' All four parameters are bound now because this same command is reused for
                    ' the UPDATE or INSERT below. The COUNT query itself reads only @IDJezik and
                    ' @Sta.
                    Dim sqlComm_ As New SQLiteCommand("SELECT COUNT(*) FROM Rijeci WHERE IDJezik = @IDJezik AND Sta=@Sta", sqlConnJezici)
                    ' AddWithValue takes each type from the value: the strings bind as text, and
                    ' _IDJezik and Vrsta bind as integers. Example: Sta "IBAN_TEXT", Vrijednost
                    ' "IBAN : ", Vrsta 0 on language 7.
                    With sqlComm_.Parameters
                        .AddWithValue("@Vrijednost", Vrijednost)
                        .AddWithValue("@IDJezik", _IDJezik)
                        .AddWithValue("@Vrsta", Vrsta)
                        .AddWithValue("@Sta", Sta)
                    End With

                    ' Trace: language 7 already has IBAN_TEXT once, so the count is 1 and the
                    ' UPDATE runs. If the key is absent, the count is 0 and the INSERT runs.
                    Dim iPostoji_ As Object = sqlComm_.ExecuteScalar()

                    ' A missing or NULL count is treated like an existing row and goes to the
                    ' UPDATE. That UPDATE then changes nothing, and the method returns False
                    ' without a message.
                    If iPostoji_ Is Nothing OrElse iPostoji_.Equals(DBNull.Value) OrElse CInt(iPostoji_) > 0 Then

                        ' Updates every row with this language and key, so duplicate rows all get
                        ' the same text.
                        sqlComm_.CommandText = "UPDATE Rijeci SET Vrijednost = @Vrijednost, Vrsta=@Vrsta WHERE IDJezik = @IDJezik AND Sta=@Sta"

                        ' Zero changed rows fall through, and the method returns False.
                        If sqlComm_.ExecuteNonQuery > 0 Then
                            ' With two duplicate rows, the count is 2 and the UPDATE reports 2, so
                            ' this still returns True.
                            Return True
                        End If

                    Else

                        ' No row exists yet for this key in this language, so one is added.
                        sqlComm_.CommandText = "INSERT INTO Rijeci (Vrijednost, Vrsta, IDJezik, Sta) VALUES (@Vrijednost, @Vrsta, @IDJezik, @Sta)"
                        ' A single statement inserts one row, so 1 is the only expected result.
                        If sqlComm_.ExecuteNonQuery() = 1 Then
                            ' Finally still runs before the method leaves, so the connection is
                            ' closed and True is kept as the result.
                            Return True
                        Else
                            ' Any result other than one inserted row is reported through the
                            ' Catch, with an empty description.
                            Throw New Exception("")
                        End If

                    End If

                Catch ex As Exception

                    ' After the message the method returns False.
                    MsgBox("Greška kod spremanja teksta !!!" & vbNewLine &
                           "Opis greške : " & ex.Message,
                           MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly,
                           "Greška")

                Finally
                    sqlConnJezici.Close()
                    sqlConnJezici.Dispose()

                End Try

            End Using

        End If

    End Function

#Region "NotifyProperty"

    ''' <summary>
    ''' Raised only through NotifyPropertyChanged below, with the sender set to this instance.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Passes info through unchanged as the property name, which listeners read to learn which
    ''' value changed.
    ''' </summary>
    Private Sub NotifyPropertyChanged(ByVal info As String)

        ' RaiseEvent has no effect when no handler is attached, so a call before anyone subscribes
        ' does nothing.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(info))

    End Sub

#End Region


End Class

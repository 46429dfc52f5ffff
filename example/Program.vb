' Does the invoicing program's part: opens (or creates) a languages database and prints what
' TrenutniJezik, BazaJezici and Predlosci give.
Module Program

    ''' <summary>
    ''' Exactly one argument, the database path, is accepted; the program returns 1 on wrong usage
    ''' and 0 after printing.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.WriteLine("Upotreba: Example <putanja do baze>")
            Return 1
        End If

        Dim putanja As String = args(0)
        ' IDTvrtke 1 picks the company whose templates Predlosci loads below, while the company
        ' options object stays empty.
        Dim opcije As New Tipovi.OpcijeLokalno With {
            .ConnectionStringJezici = "Data Source=" & putanja & ";Version=3;",
            .IDTvrtke = 1}
        Dim tvrtka As New Tipovi.OpcijeTvrtka

        ' This check comes before any connection opens, because opening a SQLite connection
        ' creates a missing file; only a new database gets the schema.
        If Not File.Exists(putanja) Then
            Using veza As New SQLiteConnection(opcije.ConnectionStringJezici)
                veza.Open()
                ' Jezici.sql is read from the program's own folder, not the current directory, and
                ' the whole script runs as one command.
                Dim shema As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Jezici.sql"))
                Call New SQLiteCommand(shema, veza).ExecuteNonQuery()
            End Using
        End If

        ' Each Using disposes its object before the next one is built.
        Using jezik As New TrenutniJezik(opcije, tvrtka)
            Console.WriteLine("Osnovni jezik: " & jezik.DajIDJezikOsnovni() & " " & jezik.DajNazivJezikOsnovni())
            Console.WriteLine("BrojRacuna: " & jezik.BrojRacuna)
            Console.WriteLine("BrojPonude: " & jezik.BrojPonude)
            Console.WriteLine("FaktureIzradioTekst: " & jezik.FaktureIzradioTekst)
        End Using

        Using baza As New BazaJezici(opcije, tvrtka)
            Console.WriteLine("Jezici:")
            For Each red As DataRow In baza.TablicaJezici.Rows
                ' Osnovni must hold a number, and a value of 1 marks the base language.
                Console.WriteLine("  " & red("ID").ToString & " " & red("Naziv").ToString & If(CInt(red("Osnovni")) = 1, " (osnovni)", ""))
            Next
        End Using

        Using predlosci As New Predlosci(opcije, tvrtka)
            ' Only templates of the company set in opcije are counted.
            Console.WriteLine("Predlošci tvrtke " & opcije.IDTvrtke & ": " & predlosci.TablicaPredlosci.Rows.Count)
            For Each red As DataRow In predlosci.TablicaPredlosci.Rows
                Console.WriteLine("  " & red("Vrsta").ToString & " " & red("ID").ToString & " " & red("Naziv").ToString)
            Next
        End Using
        Return 0
    End Function

End Module

Imports Jezici.Izbornik
Imports System.Data.SQLite
Imports System.ComponentModel
Imports Tipovi
Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable

#Region "Properties"

    ''' <summary>
    ''' Returns the held _TablicaJezici object itself. A DataTable is a reference type, so changes a
    ''' caller makes to it show up here.
    ''' </summary>
    Public Property TablaJezici As System.Data.DataTable
        Get
            ' The getter does no loading or checking of its own. If _TablicaJezici is Nothing,
            ' callers receive Nothing, so code that walks the table's rows has to handle that case
            ' before touching Rows or Columns.
            Return _TablicaJezici
        End Get
        Set(value As System.Data.DataTable)

        End Set
    End Property

    Public Property IDJezik() As Integer
        Get
            Return _IDJezik
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
#End Region

#Region "Methods"


#Region "Izraz"

    ''' <summary>
    ''' Returns one number word for Broj in the current language, read from the IznosiBroj table.
    ''' sta picks the column: 3 Jedinicno, 2 Tisuca, 1 Milion, 0 Milijarda. For example,
    ''' DajStringBroj(5, 2) returns the Tisuca text stored for Broj 5 under the current IDJezik.
    ''' </summary>
    Public Function DajStringBroj(Broj As Int32, sta As Int32) As String

        ' Starting from String.Empty rather than Nothing means a path that skips the assignment
        ' below still hands back a real string. Callers can concatenate or measure the result
        ' without first checking for Nothing.
        Dim sVrati As String = String.Empty

        ' The connection is created once on first use and kept in dbBrojevi. Later calls reuse it
        ' instead of building a new one.
        If dbBrojevi Is Nothing Then dbBrojevi = New SQLiteConnection(bOpcijeLokalno.ConnectionStringJezici)

        ' Opening the connection, building the command and running the query all happen inside
        ' this Try. Creating the SQLiteConnection object itself, a few lines above, sits before
        ' it.
        Try
            ' The connection is opened only when it is not already open, and this method never
            ' closes it, so it stays open between calls.
            If dbBrojevi.State <> ConnectionState.Open Then dbBrojevi.Open()

            ' The column name comes only from the fixed literals below. Broj and the language id
            ' go in as parameters, so no caller value is ever spliced into the SQL text.
            Dim sSQL As String = "SELECT IFNULL("

            ' Only 0 to 3 complete the SQL text. Any other sta leaves the statement unfinished, so
            ' the command fails, the Catch absorbs it, and the result is an empty string.
            Select Case sta
                ' Worked example: sta = 3 and Broj = 7 build "SELECT IFNULL(Jedinicno,'') FROM
                ' IznosiBroj WHERE Broj = @Broj AND IDJezik = @IDJezik". The command below then
                ' binds 7 to @Broj and the current _IDJezik to @IDJezik, and the Jedinicno text of
                ' that row comes back.
                Case 3
                    sSQL &= "Jedinicno,'') FROM IznosiBroj WHERE Broj = @Broj AND IDJezik = @IDJezik"
                ' Each branch appends the closing ,'') of the IFNULL opened above together with
                ' the rest of the statement. A new branch must keep that exact suffix, or the text
                ' sent to SQLite will not parse.
                Case 2
                    sSQL &= "Tisuca,'') FROM IznosiBroj WHERE Broj = @Broj AND IDJezik = @IDJezik"
                ' The four branches differ only in the column name. The table, the WHERE filter
                ' and both parameter names are identical, so the parameters below are bound the
                ' same way whatever sta is.
                Case 1
                    sSQL &= "Milion,'') FROM IznosiBroj WHERE Broj = @Broj AND IDJezik = @IDJezik"
                Case 0
                    sSQL &= "Milijarda,'') FROM IznosiBroj WHERE Broj = @Broj AND IDJezik = @IDJezik"
            End Select

            ' Each call builds its own command object, and the Using block disposes it when the
            ' call ends. Only the connection held in dbBrojevi carries over from one call to the
            ' next.
            Using SQLkomanda As New SQLiteCommand(sSQL, dbBrojevi)
                ' Broj is bound as an Int32 parameter value and never formatted into the
                ' statement. For a given sta, the SQL text is therefore identical for every Broj,
                ' and only the bound values change.
                SQLkomanda.Parameters.AddWithValue("@Broj", Broj)
                ' The language is read from _IDJezik at call time, so a lookup always follows the
                ' language current at that moment.
                SQLkomanda.Parameters.AddWithValue("@IDJezik", _IDJezik)
                ' ExecuteScalar gives Nothing when no row matches Broj and IDJezik. IFNULL turns a
                ' NULL column into '', so a row with no word also yields an empty string.
                If SQLkomanda.ExecuteScalar IsNot Nothing Then sVrati = SQLkomanda.ExecuteScalar.ToString
            End Using
        Catch ex As Exception
        End Try
        ' The result is String.Empty for no row, a NULL column, an unknown sta, or any exception
        ' while opening or querying. Callers cannot tell these cases apart from an empty stored
        ' word.
        Return sVrati
    End Function

    ''' <summary>
    ''' DefaultValue does not initialise _Veznik. It only tells the property grid and designer
    ''' serialization which value counts as unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Broj"), System.ComponentModel.DefaultValue("i")>
    Public Property Veznik As String
        Get
            Return _Veznik
        End Get
        Set(ByVal value As String)
            _Veznik = value
        End Set
    End Property

    ''' <summary>
    ''' Sto and StoM are separate fields with separate defaults, as are Tisuca and TisucaM and
    ''' Milion and MilionM. Assigning one member of a pair never changes the other, so each has to
    ''' be assigned on its own.
    ''' </summary>
    <System.ComponentModel.Category("Broj"), System.ComponentModel.DefaultValue("sto")>
    Public Property Sto As String
        Get
            Return _Sto
        End Get
        Set(ByVal value As String)
            _Sto = value
        End Set
    End Property

    <System.ComponentModel.Category("Broj"), System.ComponentModel.DefaultValue("stotine")>
    Public Property StoM As String
        Get
            Return _StoM
        End Get
        Set(ByVal value As String)
            _StoM = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is unrelated to the Tisuca column that DajStringBroj selects with sta = 2. The
    ''' property returns one fixed word held in _Tisuca, while the column gives a word for each Broj
    ''' read from IznosiBroj.
    ''' </summary>
    <System.ComponentModel.Category("Broj"), System.ComponentModel.DefaultValue("tisuća")>
    Public Property Tisuca As String
        Get
            Return _Tisuca
        End Get
        Set(ByVal value As String)
            _Tisuca = value
        End Set
    End Property

    <System.ComponentModel.Category("Broj"), System.ComponentModel.DefaultValue("tisuće")>
    Public Property TisucaM As String
        Get
            Return _TisucaM
        End Get
        Set(ByVal value As String)
            _TisucaM = value
        End Set
    End Property

    ''' <summary>
    ''' In the same way, the Milion property holds its own word in _Milion and does not read the
    ''' Milion column that DajStringBroj queries with sta = 1.
    ''' </summary>
    <System.ComponentModel.Category("Broj"), System.ComponentModel.DefaultValue("milijun")>
    Public Property Milion As String
        Get
            Return _Milion
        End Get
        Set(ByVal value As String)
            _Milion = value
        End Set
    End Property

    <System.ComponentModel.Category("Broj"), System.ComponentModel.DefaultValue("milijuna")>
    Public Property MilionM As String
        Get
            Return _MilionM
        End Get
        Set(ByVal value As String)
            _MilionM = value
        End Set
    End Property

    ''' <summary>
    ''' Among the number words, only Milijarda and MilijardaM raise PropertyChanged. Bound controls
    ''' showing Veznik through MilionM do not refresh when those change.
    ''' </summary>
    <System.ComponentModel.Category("Broj"), System.ComponentModel.DefaultValue("milijarda")>
    Public Property Milijarda As String
        Get
            Return _Milijarda
        End Get
        Set(ByVal value As String)
            _Milijarda = value
            ' The field is assigned before NotifyPropertyChanged runs, so a listener that reads
            ' Milijarda from inside its handler already gets the new value.
            NotifyPropertyChanged("Milijarda")
        End Set
    End Property
    ''' <summary>
    ''' Milijarda and MilijardaM declare the same DefaultValue text, so the property grid counts
    ''' either as unchanged when it holds that text. Each is still kept in its own field and
    ''' notified under its own name.
    ''' </summary>
    <System.ComponentModel.Category("Broj"), System.ComponentModel.DefaultValue("milijarda")>
    Public Property MilijardaM As String
        Get
            Return _MilijardaM
        End Get
        Set(ByVal value As String)
            _MilijardaM = value
            NotifyPropertyChanged("MilijardaM")
        End Set
    End Property
#End Region

#End Region

#Region "Rijec"

    ''' <summary>
    ''' Only PonudeIzradioTekst, FaktureIzradioTekst and PozivNaBroj pass their new value to
    ''' SetProperty. The other captions only store the field, or store it and notify.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Izradio")>
    <System.ComponentModel.Description("Tekst ""Izradio"" na ispisu ponude kupcu")>
    Public Property PonudeIzradioTekst() As String
        Get
            Return _PonudeIzradioTekst
        End Get
        Set(ByVal value As String)
            _PonudeIzradioTekst = value
            ' The field is assigned before SetProperty runs, so SetProperty receives the new
            ' value, and listeners are notified only after SetProperty returns.
            SetProperty("PonudeIzradioTekst", _PonudeIzradioTekst, 0)
            NotifyPropertyChanged("PonudeIzradioTekst")
        End Set
    End Property

    ''' <summary>
    ''' FaktureIzradioTekst shares its default with PonudeIzradioTekst but has its own field and its
    ''' own SetProperty name. The offer caption and the invoice caption can therefore hold different
    ''' text.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Izradio")>
    <System.ComponentModel.Description("Tekst ""Izradio"" na ispisu izlaznog računa")>
    Public Property FaktureIzradioTekst() As String
        Get
            Return _FaktureIzradioTekst
        End Get
        Set(ByVal value As String)
            _FaktureIzradioTekst = value
            ' The first argument to SetProperty is the property name written as a literal.
            ' Renaming the property leaves this literal, and the one passed to
            ' NotifyPropertyChanged, unchanged unless both are edited by hand.
            SetProperty("FaktureIzradioTekst", _FaktureIzradioTekst, 0)
            NotifyPropertyChanged("FaktureIzradioTekst")
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Mod. i poz. na br. : ")>
    <System.ComponentModel.Description("Tekst ""Model i poziv na broj"" na ispisu ponude i izlaznog računa")>
    Public Property PozivNaBroj() As String
        Get
            Return _PozivNaBroj
        End Get
        Set(ByVal value As String)
            _PozivNaBroj = value
            ' Each of the three SetProperty calls in this region passes the field just assigned as
            ' its second argument and 0 as its third.
            SetProperty("PozivNaBroj", _PozivNaBroj, 0)
            NotifyPropertyChanged("PozivNaBroj")
        End Set
    End Property

    ''' <summary>
    ''' The trailing spaces are part of the default. DefaultValue compares whole strings, so a value
    ''' without those spaces shows as changed in the property grid.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Valuta : ")>
    <System.ComponentModel.Description("Tekst ispred naziva valute na ispisu inozemne ponude i izlaznog računa")>
    Public Property VALUTA_TEXT() As String
        Get
            Return _VALUTA_TEXT
        End Get
        Set(ByVal value As String)
            _VALUTA_TEXT = value
            ' NotifyPropertyChanged receives the name as a plain string. It must match the
            ' property name exactly, underscores and capitals included, for a bound control to
            ' pick up the change.
            NotifyPropertyChanged("VALUTA_TEXT")
        End Set
    End Property

    ''' <summary>
    ''' The spaces before the colon belong to the default value and take part in that same
    ''' comparison.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Tečaj   : ")>
    <System.ComponentModel.Description("Tekst ispred iznosa tečaja na ispisu inozemne ponude i izlaznog računa")>
    Public Property TECAJ_TEXT() As String
        Get
            Return _TECAJ_TEXT
        End Get
        Set(ByVal value As String)
            ' The setter stores the text exactly as given, adding or trimming no spaces. A
            ' replacement caption has to carry its own padding if it is to line up the way the
            ' padded default does.
            _TECAJ_TEXT = value
            NotifyPropertyChanged("TECAJ_TEXT")
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("IBAN : ")>
    <System.ComponentModel.Description("Tekst ispred IBAN broja na ispisu inozemne ponude i izlaznog računa")>
    Public Property IBAN_TEXT() As String
        Get
            Return _IBAN_TEXT
        End Get
        Set(ByVal value As String)
            _IBAN_TEXT = value
            NotifyPropertyChanged("IBAN_TEXT")
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("SWIFT : ")>
    <System.ComponentModel.Description("Tekst ispred SWIFT broja na ispisu inozemne ponude i izlaznog računa")>
    Public Property SWIFT_TEXT() As String
        Get
            Return _SWIFT_TEXT
        End Get
        Set(ByVal value As String)
            _SWIFT_TEXT = value
            NotifyPropertyChanged("SWIFT_TEXT")
        End Set
    End Property

    ''' <summary>
    ''' The caption printed before the company OIB is kept separate from any interface label.
    ''' Changing it affects quotes, delivery notes and invoices alike.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("OIB : ")>
    <System.ComponentModel.Description("Tekst ispred OIB-a tvrtke na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property OIB_TEXT() As String
        Get
            Return _OIB_TEXT
        End Get
        Set(ByVal value As String)
            _OIB_TEXT = value
            NotifyPropertyChanged("OIB_TEXT")
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("PDV ID : ")>
    <System.ComponentModel.Description("Tekst ispred PDV ID (pdv referentni broj) na ispisu izlaznog računa")>
    Public Property PDV_ID() As String
        Get
            ' PDV_ID lacks the _TEXT suffix of the captions above it but follows the same steps.
            ' It assigns the field, then notifies under the literal name PDV_ID.
            Return _PDV_ID
        End Get
        Set(ByVal value As String)
            _PDV_ID = value
            NotifyPropertyChanged("PDV_ID")
        End Set
    End Property

    ''' <summary>
    ''' The default ends in a single space and no colon, unlike the colon-terminated captions above
    ''' it. BrojPonude just below has the same form.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("RAČUN br. ")>
    <System.ComponentModel.Description("Tekst ""RAČUN BR."" na ispisu izlaznog računa")>
    Public Property BrojRacuna() As String
        Get
            Return _BrojRacuna
        End Get
        Set(ByVal value As String)
            _BrojRacuna = value
            NotifyPropertyChanged("BrojRacuna")
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("PONUDA br. ")>
    <System.ComponentModel.Description("Tekst ""PONUDA BR."" na ispisu ponude")>
    Public Property BrojPonude() As String
        Get
            Return _BrojPonude
        End Get
        Set(ByVal value As String)
            _BrojPonude = value
            NotifyPropertyChanged("BrojPonude")
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Dev.rn. : ")>
    <System.ComponentModel.Description("Tekst ispred broja deviznog računa na ispisu inozemne ponude i izlaznog računa")>
    Public Property DevizniRacun() As String
        Get
            Return _DevizniRacun
        End Get
        Set(ByVal value As String)
            _DevizniRacun = value
            NotifyPropertyChanged("DevizniRacun")
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("ž.r. ")>
    <System.ComponentModel.Description("Tekst ""ž.r. "" ispred broja žiro računa")>
    Public Property ZiroRacun() As String
        Get
            Return _ZiroRacun
        End Get
        Set(ByVal value As String)
            _ZiroRacun = value
            NotifyPropertyChanged("ZiroRacun")
        End Set
    End Property

    ''' <summary>
    ''' Neither this setter nor any caption setter from here to ValutaPlacanja raises
    ''' PropertyChanged. A bound control keeps showing the old text until it reads the property
    ''' again.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Robu predao :")>
    <System.ComponentModel.Description("Tekst ""Robu predao"" na ispisu otpremnice i izlaznog računa")>
    Public Property RobuPredao() As String
        Get
            Return _RobuPredao
        End Get
        Set(ByVal value As String)
            _RobuPredao = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Robu preuzeo :")>
    <System.ComponentModel.Description("Tekst ""Robu preuzeo"" na ispisu otpremnice i izlaznog računa")>
    Public Property RobuPreuzeo() As String
        Get
            Return _RobuPreuzeo
        End Get
        Set(ByVal value As String)
            _RobuPreuzeo = value
        End Set
    End Property

    ''' <summary>
    ''' DokumentUkupno, IznosUkupno and IznosIznos are three separate totals captions. Going by
    ''' their Description texts, they label the document total, the amount before tax, and the
    ''' amount before the discount is subtracted.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("UKUPNO ZA PLATITI :")>
    <System.ComponentModel.Description("Tekst ""UKUPNO ZA PLATITI"" (ukupan iznos dokumenta) na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property DokumentUkupno() As String
        Get
            Return _DokumentUkupno
        End Get
        Set(ByVal value As String)
            _DokumentUkupno = value
        End Set
    End Property

    ''' <summary>
    ''' RabatUkupno labels the discount total of a document, while RabatIznos and RabatPosto further
    ''' down label per-line columns. Each is a separate field, so changing one leaves the others as
    ''' they were.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("RABAT :")>
    <System.ComponentModel.Description("Tekst ""RABAT"" (ukupan iznos rabata) na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property RabatUkupno() As String
        Get
            Return _RabatUkupno
        End Get
        Set(ByVal value As String)
            _RabatUkupno = value
        End Set
    End Property

    ''' <summary>
    ''' PopustUkupno pairs with the PopustIznos and PopustPosto column captions in the same way: one
    ''' total caption and two column headers, held in three independent fields.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("POPUST :")>
    <System.ComponentModel.Description("Tekst ""POPUST"" (ukupan iznos popusta) na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property PopustUkupno() As String
        Get
            Return _PopustUkupno
        End Get
        Set(ByVal value As String)
            _PopustUkupno = value
        End Set
    End Property

    ''' <summary>
    ''' PorezUkupno is the tax total caption. PorezKolona and PorezIznosKolona below are column
    ''' headers and do not follow changes made here.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("POREZ :")>
    <System.ComponentModel.Description("Tekst ""POREZ"" (ukupan iznos poreza) na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property PorezUkupno() As String
        Get
            Return _PorezUkupno
        End Get
        Set(ByVal value As String)
            _PorezUkupno = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("UKUPNO :")>
    <System.ComponentModel.Description("Tekst ""UKUPNO"" (ukupan iznos prije poreza) na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property IznosUkupno() As String
        Get
            Return _IznosUkupno
        End Get
        Set(ByVal value As String)
            _IznosUkupno = value
        End Set
    End Property

    ''' <summary>
    ''' The trailing spaces belong to the default and are compared as part of it.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Prijenos na sljedeću stranicu   ")>
    <System.ComponentModel.Description("Tekst ""Prijenos na sljedeću stranu"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property PrenosNaSljedecuStranu() As String
        Get
            Return _PrenosNaSljedecuStranu
        End Get
        Set(ByVal value As String)
            _PrenosNaSljedecuStranu = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Donos sa prethodne stranice   ")>
    <System.ComponentModel.Description("Tekst ""Donos sa prethodne strane"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property DonosSaPrethodneStrane() As String
        Get
            ' DonosSaPrethodneStrane mirrors PrenosNaSljedecuStranu, and its default also ends in
            ' three spaces. The same whole-string comparison therefore decides whether it shows as
            ' changed.
            Return _DonosSaPrethodneStrane
        End Get
        Set(ByVal value As String)
            _DonosSaPrethodneStrane = value
        End Set
    End Property

    ''' <summary>
    ''' The default is the word followed by one space and no number. This property never supplies a
    ''' page number itself.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Stranica ")>
    <System.ComponentModel.Description("Tekst ""Stranica"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property Stranica() As String
        Get
            Return _Stranica
        End Get
        Set(ByVal value As String)
            _Stranica = value
        End Set
    End Property

    ''' <summary>
    ''' By its Description, NacinPlacanja appears only on the outgoing invoice, unlike the shared
    ''' captions above that serve offers, delivery notes and invoices.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Način plaćanja : ")>
    <System.ComponentModel.Description("Tekst ""Način plaćanja"" na izlaznom računu")>
    Public Property NacinPlacanja() As String
        Get
            Return _NacinPlacanja
        End Get
        Set(ByVal value As String)
            _NacinPlacanja = value
        End Set
    End Property

    ''' <summary>
    ''' This text is printed on a document only when that document is cancelled. Its placement on
    ''' the page is decided by the printing code, not here.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("STORNO")>
    <System.ComponentModel.Description("Tekst na ispisu ponude, otpremnice i izlaznog računa, ako je dokument storniran")>
    Public Property Storno() As String
        Get
            Return _Storno
        End Get
        Set(ByVal value As String)
            _Storno = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Porez")>
    <System.ComponentModel.Description("Tekst kolone ""Porez"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property PorezKolona() As String
        Get
            Return _PorezKolona
        End Get
        Set(ByVal value As String)
            _PorezKolona = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Porez iznos")>
    <System.ComponentModel.Description("Tekst kolone ""Porez iznos"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property PorezIznosKolona() As String
        Get
            Return _PorezIznosKolona
        End Get
        Set(ByVal value As String)
            _PorezIznosKolona = value
        End Set
    End Property

    ''' <summary>
    ''' The Description attribute is the text the property grid shows for this entry. The
    ''' DefaultValue attribute only decides when the value counts as unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Ukupno")>
    <System.ComponentModel.Description("Tekst kolone ""Porez + Iznos"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property PorezPlusIznosKolona() As String
        Get
            Return _PorezPlusIznosKolona
        End Get
        Set(ByVal value As String)
            ' The default "Ukupno" differs from the IznosUkupno default "UKUPNO :" only in case
            ' and the colon. The two are still separate fields, so translating one does not
            ' translate the other.
            _PorezPlusIznosKolona = value
        End Set
    End Property

    ''' <summary>
    ''' Iznos is a column header, while IznosIznos below is a totals caption. Both start from the
    ''' same word but are stored and set apart.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Iznos")>
    <System.ComponentModel.Description("Tekst kolone ""Iznos"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property Iznos() As String
        Get
            Return _Iznos
        End Get
        Set(ByVal value As String)
            _Iznos = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("IZNOS :")>
    <System.ComponentModel.Description("Tekst ""IZNOS"" (ukupan iznos dokumenta bez oduzetog rabata) na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property IznosIznos() As String
        Get
            Return _IznosIznos
        End Get
        Set(ByVal value As String)
            _IznosIznos = value
        End Set
    End Property

    ''' <summary>
    ''' NabavnaCijena and CijenaMinusRabat default to abbreviated headers, while their Description
    ''' texts carry the full wording shown in the property grid.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Nab.cijena")>
    <System.ComponentModel.Description("Tekst kolone ""Nabavna cijena"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property NabavnaCijena() As String
        Get
            Return _NabavnaCijena
        End Get
        Set(ByVal value As String)
            _NabavnaCijena = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Cij.-Rab.")>
    <System.ComponentModel.Description("Tekst kolone ""Cijena - Rabat"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property CijenaMinusRabat() As String
        Get
            Return _CijenaMinusRabat
        End Get
        Set(ByVal value As String)
            _CijenaMinusRabat = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Rabat")>
    <System.ComponentModel.Description("Tekst kolone ""Rabat (kn)"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property RabatIznos() As String
        Get
            Return _RabatIznos
        End Get
        Set(ByVal value As String)
            _RabatIznos = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Rabat (%)")>
    <System.ComponentModel.Description("Tekst kolone ""Rabat (%)"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property RabatPosto() As String
        Get
            Return _RabatPosto
        End Get
        Set(ByVal value As String)
            _RabatPosto = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Popust")>
    <System.ComponentModel.Description("Tekst kolone ""Popust (kn)"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property PopustIznos() As String
        Get
            Return _PopustIznos
        End Get
        Set(ByVal value As String)
            _PopustIznos = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Popust (%)")>
    <System.ComponentModel.Description("Tekst kolone ""Popust (%)"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property PopustPosto() As String
        Get
            Return _PopustPosto
        End Get
        Set(ByVal value As String)
            _PopustPosto = value
        End Set
    End Property

    ''' <summary>
    ''' Cijena is the printed column header. The on-screen Global_Cijena label in the interface
    ''' region is a different field and is not touched by this setter.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Cijena")>
    <System.ComponentModel.Description("Tekst kolone ""Cijena"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property Cijena() As String
        Get
            Return _Cijena
        End Get
        Set(ByVal value As String)
            _Cijena = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Količina")>
    <System.ComponentModel.Description("Tekst kolone ""Količina"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property Kolicina() As String
        Get
            Return _Kolicina
        End Get
        Set(ByVal value As String)
            _Kolicina = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Mjera")>
    <System.ComponentModel.Description("Tekst kolone ""Mjerna jedinica"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property MjernaJedinica() As String
        Get
            Return _MjernaJedinica
        End Get
        Set(ByVal value As String)
            _MjernaJedinica = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Kat.br.")>
    <System.ComponentModel.Description("Tekst kolone ""Kataloški broj"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property KataloskiBroj() As String
        Get
            Return _KataloskiBroj
        End Get
        Set(ByVal value As String)
            _KataloskiBroj = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Naziv artikla / usluge")>
    <System.ComponentModel.Description("Tekst kolone ""Naziv artikla"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property NazivArtikla() As String
        Get
            Return _NazivArtikla
        End Get
        Set(ByVal value As String)
            _NazivArtikla = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Šifra")>
    <System.ComponentModel.Description("Tekst kolone ""Šifra"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property Sifra() As String
        Get
            Return _Sifra
        End Get
        Set(ByVal value As String)
            _Sifra = value
        End Set
    End Property

    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Rbr.")>
    <System.ComponentModel.Description("Tekst kolone ""Redni broj"" na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property Rbr() As String
        Get
            Return _Rbr
        End Get
        Set(ByVal value As String)
            _Rbr = value
        End Set
    End Property

    ''' <summary>
    ''' MB and OIB_TEXT both label company identifiers, but MB's setter raises no notification while
    ''' OIB_TEXT's does. Only OIB_TEXT refreshes bound controls by itself.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("MB : ")>
    <System.ComponentModel.Description("Tekst ispred matičnog broja tvrtke na ispisu ponude, otpremnice i izlaznog računa")>
    Public Property MB() As String
        Get
            Return _MB
        End Get
        Set(ByVal value As String)
            _MB = value
        End Set
    End Property

    ''' <summary>
    ''' DatumIsporuke is the printed invoice caption. Global_DatumIsporuke in the interface region
    ''' is a separate field for the on-screen label, and setting one leaves the other unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Datum isporuke :")>
    <System.ComponentModel.Description("Tekst ""Datum isporuke"" na izlaznom računu")>
    Public Property DatumIsporuke() As String
        Get
            Return _DatumIsporuke
        End Get
        Set(ByVal value As String)
            _DatumIsporuke = value
        End Set
    End Property

    ''' <summary>
    ''' ValutaPlacanja is likewise separate from the on-screen Global_DatumValute label, and no
    ''' setter here copies text between the two.
    ''' </summary>
    <System.ComponentModel.Category("Rijec"), System.ComponentModel.DefaultValue("Valuta plaćanja : ")>
    <System.ComponentModel.Description("Tekst ""Valuta plaćanja"" na izlaznom računu")>
    Public Property ValutaPlacanja() As String
        Get
            Return _ValutaPlacanja
        End Get
        Set(ByVal value As String)
            _ValutaPlacanja = value
        End Set
    End Property


#End Region

#Region "Globalno Sucelje"

    ''' <summary>
    ''' Category groups entries in the property grid. Interface labels without a Category, such as
    ''' Global_Artikli, appear under the grid's default group.
    ''' </summary>
    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_Adresa() As String
        Get
            Return _Global_Adresa
        End Get
        Set(ByVal value As String)
            _Global_Adresa = value
            NotifyPropertyChanged("Global_Adresa")
            ' Global_Adresa_Dvotocka is derived from the same field, so it is notified as well.
            ' Without this second notification, a bound label that shows the colon form would stay
            ' stale.
            NotifyPropertyChanged("Global_Adresa_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Derived value, always the Global_Adresa text plus " :". For example, "Adresa" gives "Adresa
    ''' :". A Nothing field gives " :", because &amp; treats Nothing as an empty string.
    ''' </summary>
    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_Adresa_Dvotocka As String
        Get
            ' No value is cached. The text is rebuilt from _Global_Adresa on every read, so it
            ' always matches the base label as it stands at that moment.
            Return _Global_Adresa & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property Global_Artikli() As String
        Get
            Return _Global_Artikli
        End Get
        Set(ByVal value As String)
            _Global_Artikli = value
            NotifyPropertyChanged("Global_Artikli")
        End Set
    End Property

    Public Property Global_Cijena() As String
        Get
            Return _Global_Cijena
        End Get
        Set(ByVal value As String)
            _Global_Cijena = value
            NotifyPropertyChanged("Global_Cijena")
        End Set
    End Property

    ''' <summary>
    ''' KolicinaPoruka has neither a Global_ prefix nor a Category, yet it notifies like the other
    ''' interface labels in this region.
    ''' </summary>
    Public Property KolicinaPoruka As String
        Get
            Return _KolicinaPoruka
        End Get
        Set(ByVal value As String)
            _KolicinaPoruka = value
            NotifyPropertyChanged("KolicinaPoruka")
        End Set
    End Property

    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_Cisti() As String
        Get
            ' Global_Cisti carries the Sucelje category while Global_CistiSve below has none. The
            ' property grid therefore lists these two related labels in different groups.
            Return _Global_Cisti
        End Get
        Set(ByVal value As String)
            _Global_Cisti = value
            NotifyPropertyChanged("Global_Cisti")
        End Set
    End Property

    Public Property Global_CistiSve() As String
        Get
            Return _Global_CistiSve
        End Get
        Set(ByVal value As String)
            _Global_CistiSve = value
            NotifyPropertyChanged("Global_CistiSve")
        End Set
    End Property

    Public Property Global_Banka() As String
        Get
            Return _Global_Banka
        End Get
        Set(ByVal value As String)
            _Global_Banka = value
            NotifyPropertyChanged("Global_Banka")
        End Set
    End Property

    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_Brisi() As String
        Get
            ' Both Global_Brisi and Global_BrisiSve carry the Sucelje category, so, unlike Cisti
            ' and CistiSve, they appear together in the grid.
            Return _Global_Brisi
        End Get
        Set(ByVal value As String)
            _Global_Brisi = value
            NotifyPropertyChanged("Global_Brisi")
        End Set
    End Property

    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_BrisiSve() As String
        Get
            Return _Global_BrisiSve
        End Get
        Set(ByVal value As String)
            _Global_BrisiSve = value
            NotifyPropertyChanged("Global_BrisiSve")
        End Set
    End Property

    ''' <summary>
    ''' Global_Broj is an on-screen label, separate from the printed BrojRacuna and BrojPonude
    ''' captions. None of the three setters updates the others.
    ''' </summary>
    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_Broj() As String
        Get
            Return _Global_Broj
        End Get
        Set(ByVal value As String)
            _Global_Broj = value
            NotifyPropertyChanged("Global_Broj")
            ' The same pairing applies here: every base label that has a _Dvotocka twin notifies
            ' both names from its setter.
            NotifyPropertyChanged("Global_Broj_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Always the Global_Broj text plus " :". For example, "Broj" gives "Broj :".
    ''' </summary>
    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_Broj_Dvotocka() As String
        Get
            Return _Global_Broj & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_btnBrisiOznacene() As String
        Get
            Return _Global_btnBrisiOznacene
        End Get
        Set(ByVal value As String)
            _Global_btnBrisiOznacene = value
            NotifyPropertyChanged("Global_btnBrisiOznacene")
        End Set
    End Property

    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_btnIspis() As String
        Get
            Return _Global_btnIspis
        End Get
        Set(ByVal value As String)
            _Global_btnIspis = value
            NotifyPropertyChanged("Global_btnIspis")
        End Set
    End Property

    <System.ComponentModel.Category("Sucelje")>
    Public Property Global_btnPregledIspisa() As String
        Get
            Return _Global_btnPregledIspisa
        End Get
        Set(ByVal value As String)
            _Global_btnPregledIspisa = value
            NotifyPropertyChanged("Global_btnPregledIspisa")
        End Set
    End Property

    ''' <summary>
    ''' Global_chkPeriodicniRacun has no _Dvotocka twin, so its setter raises a single notification.
    ''' None of the labels from here to the end of the region carries a Category attribute, so all
    ''' of them fall into the grid's default group.
    ''' </summary>
    Public Property Global_chkPeriodicniRacun() As String
        Get
            Return _Global_chkPeriodicniRacun
        End Get
        Set(ByVal value As String)
            _Global_chkPeriodicniRacun = value
            NotifyPropertyChanged("Global_chkPeriodicniRacun")
        End Set
    End Property

    ''' <summary>
    ''' Global_Datum, Global_DatumIsporuke and Global_DatumValute are three separate fields. Of the
    ''' three, only Global_Datum has a colon twin and notifies a second name.
    ''' </summary>
    Public Property Global_Datum() As String
        Get
            Return _Global_Datum
        End Get
        Set(ByVal value As String)
            _Global_Datum = value
            NotifyPropertyChanged("Global_Datum")
            NotifyPropertyChanged("Global_Datum_Dvotocka")
        End Set
    End Property

    Public Property Global_Datum_Dvotocka As String
        Get
            Return _Global_Datum & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property Global_DatumIsporuke() As String
        Get
            Return _Global_DatumIsporuke
        End Get
        Set(ByVal value As String)
            _Global_DatumIsporuke = value
            NotifyPropertyChanged("Global_DatumIsporuke")
        End Set
    End Property

    Public Property Global_DatumValute() As String
        Get
            Return _Global_DatumValute
        End Get
        Set(ByVal value As String)
            _Global_DatumValute = value
            NotifyPropertyChanged("Global_DatumValute")
        End Set
    End Property

    ''' <summary>
    ''' Global_Do and Global_DoDatuma further down are separate labels, each with its own twin.
    ''' Setting one notifies only its own pair of names.
    ''' </summary>
    Public Property Global_Do() As String
        Get
            Return _Global_Do
        End Get
        Set(ByVal value As String)
            _Global_Do = value
            NotifyPropertyChanged("Global_Do")
            NotifyPropertyChanged("Global_Do_Dvotocka")
        End Set
    End Property

    Public Property Global_Do_Dvotocka As String
        Get
            Return _Global_Do & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property Global_Dobavljac() As String
        Get
            Return _Global_Dobavljac
        End Get
        Set(ByVal value As String)
            _Global_Dobavljac = value
            NotifyPropertyChanged("Global_Dobavljac")
            NotifyPropertyChanged("Global_Dobavljac_Dvotocka")
        End Set
    End Property

    Public Property Global_Dobavljac_Dvotocka As String
        Get
            Return _Global_Dobavljac & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    ''' <summary>
    ''' The setter notifies only Global_Dodaj, so a control bound to Global_DodajVeliko refreshes
    ''' only when it is notified by other means.
    ''' </summary>
    Public Property Global_Dodaj() As String
        Get
            Return _Global_Dodaj
        End Get
        Set(ByVal value As String)
            _Global_Dodaj = value
            NotifyPropertyChanged("Global_Dodaj")
        End Set
    End Property


    ''' <summary>
    ''' Derived from _Global_Dodaj in upper case, for example "Dodaj" gives "DODAJ". ToUpper follows
    ''' the current culture.
    ''' </summary>
    Public Property Global_DodajVeliko() As String
        Get
            ' Requires _Global_Dodaj to be set first, because ToUpper is called on the field
            ' directly.
            Return _Global_Dodaj.ToUpper
        End Get
        Set(ByVal value As String)
            ' Assigning any value here stores nothing; it only raises the Global_DodajVeliko
            ' notification. A bound view then rereads the upper-case text built from the current
            ' _Global_Dodaj, so this is one way to refresh it after Global_Dodaj changes.
            NotifyPropertyChanged("Global_DodajVeliko")

        End Set
    End Property

    Public Property Global_DodatniPodatak() As String
        Get
            Return _Global_DodatniPodatak
        End Get
        Set(ByVal value As String)
            _Global_DodatniPodatak = value
            NotifyPropertyChanged("Global_DodatniPodatak")
            NotifyPropertyChanged("Global_DodatniPodatak_Dvotocka")
        End Set
    End Property

    Public Property Global_DodatniPodatak_Dvotocka As String
        Get
            Return _Global_DodatniPodatak & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property Global_DoDatuma() As String
        Get
            Return _Global_DoDatuma
        End Get
        Set(ByVal value As String)
            _Global_DoDatuma = value
            NotifyPropertyChanged("Global_DoDatuma")
            NotifyPropertyChanged("Global_DoDatuma_Dvotocka")
        End Set
    End Property

    Public Property Global_DoDatuma_Dvotocka As String
        Get
            Return _Global_DoDatuma & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property Global_Drzava() As String
        Get
            Return _Global_Drzava
        End Get
        Set(ByVal value As String)
            _Global_Drzava = value
            NotifyPropertyChanged("Global_Drzava")
            NotifyPropertyChanged("Global_Drzava_Dvotocka")
        End Set
    End Property

    Public Property Global_Drzava_Dvotocka As String
        Get
            ' An empty base text gives " :", a space followed by the colon. A cleared label
            ' therefore still shows the colon on a bound control.
            Return _Global_Drzava & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property Global_Duguje() As String
        Get
            Return _Global_Duguje
        End Get
        Set(ByVal value As String)
            _Global_Duguje = value
            NotifyPropertyChanged("Global_Duguje")
            ' The base name is notified first and the twin second. Because the field is assigned
            ' before both calls, a handler for either name already reads the new text.
            NotifyPropertyChanged("Global_Duguje_Dvotocka")
        End Set
    End Property

    Public Property Global_Duguje_Dvotocka As String
        Get
            Return _Global_Duguje & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property Global_EMail() As String
        Get
            Return _Global_EMail
        End Get
        Set(ByVal value As String)
            _Global_EMail = value
            NotifyPropertyChanged("Global_EMail")
            NotifyPropertyChanged("Global_EMail_Dvotocka")
        End Set
    End Property

    Public Property Global_EMail_Dvotocka As String
        Get
            Return _Global_EMail & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property Global_ExcelDokument() As String
        Get
            Return _Global_ExcelDokument
        End Get
        Set(ByVal value As String)
            _Global_ExcelDokument = value
            NotifyPropertyChanged("Global_ExcelDokument")
        End Set
    End Property

    Public Property Global_Fax() As String
        Get
            Return _Global_Fax
        End Get
        Set(ByVal value As String)
            _Global_Fax = value
            NotifyPropertyChanged("Global_Fax")
            NotifyPropertyChanged("Global_Fax_Dvotocka")
        End Set
    End Property

    Public Property Global_Fax_Dvotocka As String
        Get
            Return _Global_Fax & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    ''' <summary>
    ''' Global_Filtriraj, Global_FiltrirajPo and Global_Filtriranje are three distinct labels with
    ''' similar names. Each setter notifies only its own name.
    ''' </summary>
    Public Property Global_Filtriraj() As String
        Get
            Return _Global_Filtriraj
        End Get
        Set(ByVal value As String)
            _Global_Filtriraj = value
            NotifyPropertyChanged("Global_Filtriraj")
        End Set
    End Property

    Public Property Global_FiltrirajPo() As String
        Get
            Return _Global_FiltrirajPo
        End Get
        Set(ByVal value As String)
            _Global_FiltrirajPo = value
            NotifyPropertyChanged("Global_FiltrirajPo")
        End Set
    End Property

    Public Property Global_Filtriranje() As String
        Get
            Return _Global_Filtriranje
        End Get
        Set(ByVal value As String)
            _Global_Filtriranje = value
            NotifyPropertyChanged("Global_Filtriranje")
        End Set
    End Property

    Public Property Global_Grupa() As String
        Get
            Return _Global_Grupa
        End Get
        Set(ByVal value As String)
            _Global_Grupa = value
            NotifyPropertyChanged("Global_Grupa")
        End Set
    End Property

    Public Property Global_Hitno() As String
        Get
            Return _Global_Hitno
        End Get
        Set(ByVal value As String)
            _Global_Hitno = value
            NotifyPropertyChanged("Global_Hitno")
        End Set
    End Property

    ''' <summary>
    ''' This is the interface label. The caption printed before the IBAN number on documents is
    ''' IBAN_TEXT, a separate value.
    ''' </summary>
    Public Property Global_IBAN() As String
        Get
            Return _Global_IBAN
        End Get
        Set(ByVal value As String)
            ' Setting this label does not notify IBAN_TEXT, and setting IBAN_TEXT does not notify
            ' this one, so the two have to be changed independently.
            _Global_IBAN = value
            NotifyPropertyChanged("Global_IBAN")
        End Set
    End Property

#End Region

End Class

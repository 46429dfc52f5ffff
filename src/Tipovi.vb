' The invoicing program's own option types, as far as this library reads them. The program fills
' them and hands them to TrenutniJezik, BazaJezici and Predlosci.
Namespace Global.Tipovi

    Public Class OpcijeLokalno
        ''' <summary>
        ''' SQLite connection string of the languages and templates database.
        ''' </summary>
        Public Property ConnectionStringJezici As String
        ''' <summary>
        ''' ID of the current company; Predlosci loads its templates.
        ''' </summary>
        Public Property IDTvrtke As Integer
    End Class

    ''' <summary>
    ''' The current company's options. The language classes only keep it.
    ''' </summary>
    Public Class OpcijeTvrtka
    End Class

End Namespace

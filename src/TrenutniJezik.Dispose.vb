Imports System.ComponentModel
Imports Tipovi
Imports System.Data.SQLite

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged
    Implements IDisposable

    'Podaci o jeziku

#Region "IDisposable Support"

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Only the first call releases anything; repeated Dispose calls skip the cleanup.
        If Not Me.disposedValue Then
            _TablicaJezici = Nothing
            If dbBrojevi IsNot Nothing Then
                ' Close only an open connection; one in any other state is simply dropped.
                If dbBrojevi.State = ConnectionState.Open Then
                    dbBrojevi.Close()
                End If
                dbBrojevi = Nothing
            End If
        End If
        ' Marks the object disposed, even when nothing needed releasing.
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class

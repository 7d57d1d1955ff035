Namespace Global.Fennoren.Shopaid

    ''' <summary>
    ''' Thrown by Option4Store when no store-specific value fits its filter.
    ''' </summary>
    Public Class Option4StoreNotFoundException
        Inherits ApplicationException

        Public Sub New(ByVal filter As String)
            MyBase.New("No store-specific option fits: " & filter)
        End Sub
    End Class

End Namespace

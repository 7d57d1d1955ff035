Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' The store-specific value of an option: the row of Option4Store that the filter (a WHERE clause)
    ''' picks. Throws Option4StoreNotFoundException when no row fits.
    ''' </summary>
    Public Class Option4Store
        Public ReadOnly Property StoreSpecificValue As String

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim row As DataRow = ReadFirstRow(con, "SELECT StoreSpecificValue FROM Option4Store WHERE " & filter)
            If row Is Nothing Then
                Throw New Option4StoreNotFoundException(filter)
            End If
            StoreSpecificValue = row("StoreSpecificValue").ToString()
        End Sub
    End Class

End Namespace

Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' The rates of the row of Tax that the filter (a WHERE clause) picks. When no row fits, both rates
    ''' are zero.
    ''' </summary>
    Public Class Tax
        Public ReadOnly Property LocalSalesTax As Decimal
        Public ReadOnly Property CentralSalesTax As Decimal

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim row As DataRow = ReadFirstRow(con, "SELECT LocalSalesTax, CentralSalesTax FROM Tax WHERE " & filter)
            If row IsNot Nothing Then
                LocalSalesTax = row("LocalSalesTax")
                CentralSalesTax = row("CentralSalesTax")
            End If
        End Sub
    End Class

End Namespace

Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' The client's setup: one row in the Setup table.
    ''' </summary>
    Public Class Setup

        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Dim row As DataRow = ReadFirstRow(con, "SELECT ClientName FROM Setup")
            If row Is Nothing Then Return ""
            Return row("ClientName").ToString()
        End Function
    End Class

End Namespace

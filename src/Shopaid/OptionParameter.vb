Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' The row of OptionParameter that the filter (a WHERE clause) picks. When no row fits, the
    ''' properties keep their empty values.
    ''' </summary>
    Public Class OptionParameter
        Public ReadOnly Property ParameterID As Integer
        Public ReadOnly Property ParameterValue As String
        Public ReadOnly Property IsStoreSpecific As Boolean

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim row As DataRow = ReadFirstRow(con, "SELECT ParameterID, ParameterValue, IsStoreSpecific FROM OptionParameter WHERE " & filter)
            If row IsNot Nothing Then
                ParameterID = row("ParameterID")
                ParameterValue = row("ParameterValue").ToString()
                IsStoreSpecific = row("IsStoreSpecific")
            End If
        End Sub
    End Class

End Namespace

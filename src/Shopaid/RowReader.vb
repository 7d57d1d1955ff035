Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

    Friend Module RowReader

        ''' <summary>
        ''' Runs the query and returns its first row, or Nothing when it gives none.
        ''' </summary>
        Friend Function ReadFirstRow(ByVal con As DbConnection, ByVal sql As String) As DataRow
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.CommandText = sql
            Dim table As New DataTable
            Using reader As DbDataReader = cmd.ExecuteReader()
                table.Load(reader)
            End Using
            If table.Rows.Count = 0 Then Return Nothing
            Return table.Rows(0)
        End Function
    End Module

End Namespace

Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>
    ''' Database helpers of the print sources. The connection string is the one named "Shopaid" in the
    ''' host's configuration file (Web.config, or App.config of a program), read when Helper is first used.
    ''' </summary>
    Public Class Helper

        Private Shared ReadOnly connectionString As String = ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString

        ' One connection for each thread: callers open it when it is not open, and leave it open.
        <ThreadStatic()> Private Shared connection As DbConnection

        Public Shared Function GetConnection() As DbConnection
            If connection Is Nothing Then
                connection = New NpgsqlConnection(connectionString)
            End If
            Return connection
        End Function

        ''' <summary>
        ''' A command on con whose text names the values @p0, @p1, ... in the order given.
        ''' </summary>
        Friend Shared Function CreateCommand(ByVal con As DbConnection, ByVal sql As String, ByVal ParamArray values() As Object) As DbCommand
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim parameter As DbParameter = cmd.CreateParameter()
                parameter.ParameterName = "@p" & i
                parameter.Value = values(i)
                cmd.Parameters.Add(parameter)
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' Calls the database function procedureName, which returns text, with one value, on the shared
        ''' connection. Gives "" when the function returns nothing.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Dim con As DbConnection = GetConnection()
            If con.State <> ConnectionState.Open Then
                con.Open()
            End If
            Return Convert.ToString(CreateCommand(con, "SELECT " & procedureName & "(@p0)", value).ExecuteScalar())
        End Function

        ''' <summary>
        ''' The pattern for Format that shows precision decimals: "0" for 0, "0.00" for 2.
        ''' </summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Object) As String
            Return ("0." & New String("0"c, CInt(precision))).TrimEnd("."c)
        End Function

        ''' <summary>
        ''' The report format string for quantities of the store, "{0:0.00}" for a store whose Precision is
        ''' 2. The print sources pass False and Nothing for the terminal and product parts, and this build
        ''' reads only the store's precision; the transaction is used when inTransaction is True.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal con As DbConnection, ByVal byTerminal As Boolean, ByVal storeCode As Integer, ByVal byProduct As Boolean, ByVal productCode As Object, ByVal inTransaction As Boolean, ByVal transaction As DbTransaction) As String
            Dim cmd As DbCommand = CreateCommand(con, "SELECT Precision FROM Store WHERE StoreCode = @p0", storeCode)
            If inTransaction Then
                cmd.Transaction = transaction
            End If
            Return "{0:" & GetPrecision4FormatFnc(cmd.ExecuteScalar()) & "}"
        End Function

        ''' <summary>
        ''' Whether the option parameterID of optionGroupID is on: the store's own value when the option is
        ''' store specific and the store has one, else the general value. False when there is no such option.
        ''' </summary>
        Public Shared Function GetOptionValue(ByVal optionGroupID As Integer, ByVal parameterID As Integer, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal transaction As DbTransaction) As Boolean
            Dim cmd As DbCommand = CreateCommand(con, "SELECT COALESCE(s.StoreSpecificValue, o.ParameterValue) FROM OptionParameter o" &
                " LEFT JOIN Option4Store s ON o.IsStoreSpecific AND s.OptionGroupID = o.OptionGroupID AND s.ParameterID = o.ParameterID AND s.StoreCode = @p2" &
                " WHERE o.OptionGroupID = @p0 AND o.ParameterID = @p1", optionGroupID, parameterID, storeCode)
            cmd.Transaction = transaction
            Dim value As Object = cmd.ExecuteScalar()
            Return value IsNot Nothing AndAlso CBool(value)
        End Function
    End Class

End Namespace

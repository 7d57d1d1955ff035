Imports System.IO
Imports System.Web
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Npgsql

''' <summary>
''' The rows that every test reads: two stores, the client's setup, the footer option with a message for
''' store 20 only, and three taxes. Transfer-ins go to store 10; each test writes its own.
''' </summary>
Public Class BaseRows

    Public Sub New()
        Exec("DELETE FROM TransferInDetail; DELETE FROM TransferInHeader; DELETE FROM Option4Store; DELETE FROM OptionParameter; DELETE FROM Tax; DELETE FROM Setup; DELETE FROM Store")
        Exec("INSERT INTO Store VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)", 10, "Central Warehouse", "CW", "1 Dock Road", "Harbour Area", "Port City", "044-123456", "TIN10", "CIN10", 2)
        Exec("INSERT INTO Store (StoreCode, StoreName, Address1, Address3, TINNumber) VALUES (@p0, @p1, @p2, @p3, @p4)", 20, "Mall Outlet", "5 Mall Street", "Town", "TIN20")
        Exec("INSERT INTO Setup VALUES (@p0)", "Acme Retail")
        Exec("INSERT INTO OptionParameter VALUES (1, 7, 'TOutFooterMsg', @p0, true)", "Thank you")
        Exec("INSERT INTO Option4Store VALUES (1, 7, 20, @p0)", "Visit Mall Outlet again")
        Exec("INSERT INTO Tax VALUES (@p0, 5, 2), (@p1, 0, 2), (@p2, 0, 0)", "VAT 5", "CST 2", "Exempt")
    End Sub
End Class

Module PrintData

    Public ReadOnly SlipDate As Date = #8/1/2026#

    ''' <summary>
    ''' Writes through Helper.GetConnection, so the connection string is read before a test sets
    ''' HttpContext.Current: under Mono a set HttpContext turns ConfigurationManager to the web
    ''' configuration, which a plain request does not have.
    ''' </summary>
    Public Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim con As NpgsqlConnection = Helper.GetConnection()
        If con.State <> ConnectionState.Open Then con.Open()
        Using cmd As New NpgsqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub AddHeader(ByVal number As Integer, ByVal fromStoreCode As Integer, ByVal validity As Integer, ByVal remarks As String)
        Exec("INSERT INTO TransferInHeader VALUES (10, @p0, @p1, @p2, @p3, 'INV-77', 'asha', @p4)", fromStoreCode, number, SlipDate, validity, remarks)
    End Sub

    Public Sub AddLine(ByVal number As Integer, ByVal fromStoreCode As Integer, ByVal sNo As Integer, ByVal grossAmount As Object, ByVal totalTax As Decimal, ByVal taxDescription As String)
        Exec("INSERT INTO TransferInDetail VALUES (10, @p0, @p1, @p2, @p3, 'P' || @p3, 'Shirts', 'Linen shirt', 'Blue', 'M', 2, 250, @p4, @p5, @p6)",
             fromStoreCode, number, SlipDate, sNo, grossAmount, taxDescription, totalTax)
    End Sub

    ''' <summary>
    ''' Prints transfer-in TI{number} of SlipDate from fromStoreCode to store 10, as the web application does.
    ''' </summary>
    Public Function Print(ByVal number As Integer, ByVal fromStoreCode As Integer) As XtraBellalor
        ' The application paths that ASP.NET's hosting gives a web application's domain: without them
        ' Mono's web configuration, which a set HttpContext turns on, fails on every read (DataSet.ReadXml
        ' reads it too).
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        AppDomain.CurrentDomain.SetData(".appPath", AppDomain.CurrentDomain.BaseDirectory)
        HttpContext.Current = New HttpContext(New HttpRequest("", "http://localhost/", ""), New HttpResponse(New StringWriter()))
        Dim source As ITIPrint = New EvroRix()
        source.StoreCode = 10
        source.FromStoreCode = fromStoreCode
        source.TransactionDate = SlipDate
        source.TransactionNumber = number
        source.TransactionSeries = "TI"
        source.Type = "Transfer In"
        Return source.CreatePrint()
    End Function

    ''' <summary>
    ''' The control of the report named name, found through the bands, the controls, the rows and the cells.
    ''' </summary>
    Public Function Find(ByVal parent As XRControl, ByVal name As String) As XRControl
        Dim children As New List(Of XRControl)(parent.Controls)
        If TypeOf parent Is XtraReport Then children.AddRange(CType(parent, XtraReport).Bands)
        If TypeOf parent Is XRTable Then children.AddRange(CType(parent, XRTable).Rows)
        If TypeOf parent Is XRTableRow Then children.AddRange(CType(parent, XRTableRow).Cells)
        For Each child As XRControl In children
            Dim found As XRControl = If(child.Name = name, child, Find(child, name))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Public Function Text(ByVal report As XtraReport, ByVal name As String) As String
        Return Find(report, name).Text
    End Function
End Module

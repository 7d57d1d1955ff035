Imports System.Globalization
Imports System.IO
Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.TI.Transaction

''' <summary>
''' Prints a transfer-in slip as the web application does: in an ASP.NET application over the web folder
''' (the parent of this program's bin/), inside a request, through EvroRix.CreatePrint. Writes the filled
''' report as text, or the message of CreatePrint's exception with exit code 1.
''' Arguments: StoreCode FromStoreCode TransactionDate(yyyy-MM-dd) TransactionNumber TransactionSeries Type
''' </summary>
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 6 Then
            Console.Error.WriteLine("usage: PrintSlip.exe StoreCode FromStoreCode yyyy-MM-dd TransactionNumber TransactionSeries Type")
            Return 2
        End If
        Dim webRoot As String = Path.GetDirectoryName(Path.GetDirectoryName(GetType(Program).Assembly.Location))
        Dim host As PrintHost = ApplicationHost.CreateApplicationHost(GetType(PrintHost), "/", webRoot)
        Return host.Print(args)
    End Function
End Module

Public Class PrintHost
    Inherits MarshalByRefObject

    Public Function Print(ByVal args As String()) As Integer
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("Print", "", New StringWriter()))
        Dim source As ITIPrint = New EvroRix()
        source.StoreCode = CInt(args(0))
        source.FromStoreCode = CInt(args(1))
        source.TransactionDate = Date.ParseExact(args(2), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        source.TransactionNumber = CInt(args(3))
        source.TransactionSeries = args(4)
        source.Type = args(5)
        Dim report As XtraReport
        Try
            report = source.CreatePrint()
        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Return 1
        End Try
        For Each band As Band In report.Bands
            Console.WriteLine("[" & band.Name & "]")
            WriteControls(band, "  ")
        Next
        Console.WriteLine("Precision: " & report.Parameters.Item("Precision").Value)
        Dim lines As DataTable = CType(report.DataSource, DataSet).Tables(0)
        Dim cells As XRTableCell() = report.Bands.OfType(Of DetailBand)().Single().Controls.OfType(Of XRTable)().Single().Rows(0).Cells.ToArray()
        Console.WriteLine("Lines (" & lines.TableName & "), each cell with the column it is bound to:")
        For Each line As DataRow In lines.Rows
            Dim column = Function(cell As XRTableCell) cell.DataBindings(0).DataMember.Split("."c)(1)
            Console.WriteLine("  " & String.Join(" | ", cells.Select(Function(cell) cell.Name & " (" & column(cell) & ") " & line(column(cell)).ToString())))
        Next
        Return 0
    End Function

    Private Sub WriteControls(ByVal parent As XRControl, ByVal indent As String)
        Dim children As New List(Of XRControl)(parent.Controls)
        If TypeOf parent Is XRTable Then children.AddRange(CType(parent, XRTable).Rows)
        If TypeOf parent Is XRTableRow Then children.AddRange(CType(parent, XRTableRow).Cells)
        For Each child As XRControl In children
            Dim text As String = If(TypeOf child Is XRRichText, "RTF " & CType(child, XRRichText).SerializableRtfString, child.Text)
            Console.WriteLine(indent & child.Name & ": " & Replace(text, vbNewLine, " / "))
            WriteControls(child, indent & "  ")
        Next
    End Sub
End Class

Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4TIPrint

    ''' <summary>
    ''' Reads a transfer-in for its printed copy and gives it as XML text, or "No Record Found". The
    ''' transfer-in is named by its date, gNumber (its number), SCode (the receiving store) and FSCode
    ''' (the sending store).
    ''' </summary>
    Public Class TIPrintHelper

        Private Const NoRecord As String = "No Record Found"
        Private Const KeyFilter As String = " WHERE TransferInDate = CAST(@p0 AS date) AND TransferInNumber = @p1 AND StoreCode = @p2 AND FromStoreCode = @p3"

        ''' <summary>
        ''' The header, as &lt;TransferInCopy&gt;&lt;TransferIn .../&gt;&lt;/TransferInCopy&gt;; the date
        ''' is under the key fDate.
        ''' </summary>
        Public Shared Function GetTransferInCopyHeader4Print(ByVal con As DbConnection, ByVal paramTable As Hashtable) As String
            Dim cmd As DbCommand = Helper.CreateCommand(con, "SELECT TransactionValidity, InvoiceNumber, to_char(TransferInDate, 'DD/MM/YYYY') AS TransferInDate, UserName, Remarks FROM TransferInHeader" & KeyFilter,
                paramTable("fDate"), paramTable("gNumber"), paramTable("SCode"), paramTable("FSCode"))
            Using r As DbDataReader = cmd.ExecuteReader()
                If Not r.Read() Then
                    Return NoRecord
                End If
                Return (<TransferInCopy>
                            <TransferIn TransactionValidity=<%= r("TransactionValidity") %> InvoiceNumber=<%= r("InvoiceNumber") %>
                                TransferInDate=<%= r("TransferInDate") %> UserName=<%= r("UserName") %> Remarks=<%= r("Remarks") %>/>
                        </TransferInCopy>).ToString()
            End Using
        End Function

        ''' <summary>
        ''' The lines in SNo order, as &lt;ProductDetail&gt;&lt;TransferinDetail .../&gt;...&lt;/ProductDetail&gt;;
        ''' the date is under the key gDate. Quantities are shown with qtyPrecision decimals and amounts in
        ''' amountFormat; a line without a gross amount gets "".
        ''' </summary>
        Public Shared Function GetTransferInCopyDetail4Print(ByVal con As DbConnection, ByVal paramTable As Hashtable, ByVal qtyPrecision As Integer, ByVal amountFormat As String) As String
            Dim cmd As DbCommand = Helper.CreateCommand(con, "SELECT * FROM TransferInDetail" & KeyFilter & " ORDER BY SNo",
                paramTable("gDate"), paramTable("gNumber"), paramTable("SCode"), paramTable("FSCode"))
            Dim qtyFormat As String = Helper.GetPrecision4FormatFnc(qtyPrecision)
            Dim detail As XElement = <ProductDetail/>
            Using r As DbDataReader = cmd.ExecuteReader()
                While r.Read()
                    detail.Add(<TransferinDetail SNo=<%= r("SNo") %> ProductCode=<%= r("ProductCode") %> SubCategoryII=<%= r("SubCategoryII") %>
                                   ProductName=<%= r("ProductName") %> Color=<%= r("Color") %> Size=<%= r("Size") %>
                                   Quantity=<%= Format(r("Quantity"), qtyFormat) %> CPValue=<%= Format(r("CPValue"), amountFormat) %>
                                   GrossAmount=<%= If(IsDBNull(r("GrossAmount")), "", Format(r("GrossAmount"), amountFormat)) %> TaxDescription=<%= r("TaxDescription") %>
                                   TotalTax=<%= Format(r("TotalTax"), amountFormat) %>/>)
                End While
            End Using
            If Not detail.HasElements Then
                Return NoRecord
            End If
            Return detail.ToString()
        End Function
    End Class

End Namespace

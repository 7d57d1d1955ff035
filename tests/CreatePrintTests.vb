Imports DevExpress.XtraReports.UI
Imports Xunit

Public Class CreatePrintTests
    Implements IClassFixture(Of BaseRows)

    <Fact>
    Public Sub PrintsTheSlipOfATransferIn()
        AddHeader(1, 20, 0, "Checked at gate")
        AddLine(1, 20, 1, 1000.5D, 50D, "VAT 5")
        AddLine(1, 20, 2, 234.25D, 11.7D, "VAT 5")

        Dim report As XtraReport = Print(1, 20)

        Assert.Equal("Acme Retail", Text(report, "lblSetup"))
        Assert.Equal("Acme Retail", Text(report, "lblSetupName"))
        ' Store 20 was looked up by FromStoreCode and fills the To* cells; store 10 fills the From* cells.
        Assert.Equal("Mall Outlet", Text(report, "cellToStoreName"))
        Assert.Equal("5 Mall Street" & vbNewLine & "Town", Text(report, "cellToAddress1"))
        Assert.Equal("TIN Number : TIN20" & vbNewLine, Text(report, "cellToPhone"))
        Assert.Equal("Central Warehouse(CW)", Text(report, "cellFromStore"))
        Assert.Equal("1 Dock Road" & vbNewLine & "Harbour Area" & vbNewLine & "Port City", Text(report, "cellFromAddress"))
        Assert.Equal("Phone : 044-123456" & vbNewLine & "TIN Number : TIN10" & vbNewLine & "CIN No     : CIN10", Text(report, "cellFromPhone"))
        Assert.Equal(vbNewLine & vbNewLine & "Stock Transfer In" & vbNewLine, Text(report, "CellHead"))
        Assert.Equal(": TI1", Text(report, "lblTONo"))
        Assert.Equal("INV-77", Text(report, "lblinvno"))
        Assert.Equal("01/08/2026", Text(report, "lblTODate"))
        Assert.Equal("01/08/2026", Text(report, "lblTrDate"))
        Assert.Equal("asha", Text(report, "lblUserName"))
        Assert.Equal("Remarks : Checked at gate", Text(report, "lblRemarks"))
        Assert.Equal("Visit Mall Outlet again", Text(report, "lblGreetings"))
        Assert.Equal("1,234.75", Text(report, "cellTotalAmount"))
        Assert.Equal("5.00", Text(report, "lblTaxdesc"))
        Assert.Equal("Goods received in good condition", Text(report, "lblStatus"))
        Assert.StartsWith("{\rtf1", CType(Find(report, "lblTerms"), XRRichText).SerializableRtfString)
        Assert.Equal("0.00", report.Parameters.Item("Precision").Value)

        Dim lines As DataSet = report.DataSource
        Assert.Equal("ProductDetail", report.DataMember)
        Assert.Equal({"1", "2"}, lines.Tables("TransferinDetail").Rows.Cast(Of DataRow)().Select(Function(row) row("SNo")))
        Assert.Equal({"2", "250.00", "1000.50"}, {"Quantity", "CPValue", "GrossAmount"}.Select(Function(column) lines.Tables(0).Rows(0)(column)))
        Dim bound = From cell In {"CellSNo", "CellPCode", "CellSubCategoryII", "cellPName", "cellColor", "CellSize", "cellQty", "cellMRP", "cellAmount", "cellTotalQty"}
                    Let binding = Find(report, cell).DataBindings.Single()
                    Where binding.PropertyName = "Text" AndAlso binding.DataSource Is lines
                    Select binding.DataMember
        Assert.Equal({"ProductDetail.SNo", "ProductDetail.ProductCode", "ProductDetail.SubCategoryII", "ProductDetail.ProductName",
                      "ProductDetail.Color", "ProductDetail.Size", "ProductDetail.Quantity", "ProductDetail.CPValue",
                      "ProductDetail.GrossAmount", "ProductDetail.Quantity"}, bound)
        ' The quantity total sums the lines of the whole transfer, not only those of the last page.
        Assert.Equal(SummaryRunning.Report, CType(Find(report, "cellTotalQty"), XRTableCell).Summary.Running)
    End Sub

    <Fact>
    Public Sub RefusesATransferInThatIsNotThere()
        Dim refusal = Assert.Throws(Of ApplicationException)(Function() Print(404, 20))
        Assert.Equal("Invalid Header: No Record Found", refusal.Message)
    End Sub

    <Fact>
    Public Sub RefusesATransferInWithoutLinesOrWithAnUnknownStore()
        AddHeader(2, 20, 0, "")
        Assert.Equal("Invalid Detail: No Record Found", Assert.Throws(Of ApplicationException)(Function() Print(2, 20)).Message)

        AddHeader(3, 99, 0, "")
        AddLine(3, 99, 1, 10D, 0D, "Exempt")
        Assert.Equal(" - ssp_GetStoreDetails4PrintOut", Assert.Throws(Of ApplicationException)(Function() Print(3, 99)).Message)
    End Sub

    <Fact>
    Public Sub HeadingFollowsTheValidity()
        AddHeader(4, 20, 1, "")
        AddLine(4, 20, 1, 10D, 0D, "Exempt")
        Assert.Equal(" Stock Transferout Copy  Cancelled", Text(Print(4, 20), "CellHead"))

        ' Any other validity keeps the designed heading.
        AddHeader(5, 20, 2, "")
        AddLine(5, 20, 1, 10D, 0D, "Exempt")
        Assert.Equal("CellHead", Text(Print(5, 20), "CellHead"))
    End Sub

    <Fact>
    Public Sub EmptyRemarkLeavesNoText()
        AddHeader(6, 20, 0, "")
        AddLine(6, 20, 1, 10D, 0D, "Exempt")
        Assert.Equal("", Text(Print(6, 20), "lblRemarks"))
    End Sub

    <Fact>
    Public Sub FooterMessageIsTheSendingStoresOwnElseTheGeneralOne()
        ' Store 10 has no message of its own.
        AddHeader(7, 10, 0, "")
        AddLine(7, 10, 1, 10D, 0D, "Exempt")
        Assert.Equal("Thank you", Text(Print(7, 10), "lblGreetings"))

        ' An option that is not store specific ignores store 20's message.
        AddHeader(8, 20, 0, "")
        AddLine(8, 20, 1, 10D, 0D, "Exempt")
        Exec("UPDATE OptionParameter SET IsStoreSpecific = false")
        Try
            Assert.Equal("Thank you", Text(Print(8, 20), "lblGreetings"))
        Finally
            Exec("UPDATE OptionParameter SET IsStoreSpecific = true")
        End Try
    End Sub

    <Fact>
    Public Sub TaxDescriptionShowsOnlyWhenTaxIsCharged()
        ' CST 2 has no local rate, so its central rate is shown.
        AddHeader(9, 20, 0, "")
        AddLine(9, 20, 1, 100D, 2D, "CST 2")
        Assert.Equal("2.00", Text(Print(9, 20), "lblTaxdesc"))

        AddHeader(10, 20, 0, "")
        AddLine(10, 20, 1, 100D, 0D, "VAT 5")
        Assert.Null(Text(Print(10, 20), "lblTaxdesc"))
    End Sub

    <Fact>
    Public Sub LineWithoutGrossAmountIsLeftOutOfTheTotals()
        AddHeader(11, 20, 0, "")
        AddLine(11, 20, 1, 100D, 0D, "VAT 5")
        AddLine(11, 20, 2, Nothing, 9D, "VAT 5")
        Dim report As XtraReport = Print(11, 20)
        Assert.Equal("100.00", Text(report, "cellTotalAmount"))
        ' Its tax is left out too, so no tax description shows.
        Assert.Null(Text(report, "lblTaxdesc"))
    End Sub
End Class

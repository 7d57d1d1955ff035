Imports System.Data.Common
Imports System.Xml
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4TIPrint

''' <summary>
''' Print source for a transfer-in slip under ITIPrint. Callers set the properties first, then call
''' CreatePrint.
''' </summary>
Public Class EvroRix
    Implements ITIPrint

    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String
    Private Print_FromStoreCode As Integer

    ''Creating base class members to get the respective datatable
    Private Con As DbConnection
    Private Cmd As DbCommand

    ''For new code, these two items are added
    Private ParamTable As Hashtable
    Private OP As OptionParameter

    ''' <summary>
    ''' Builds and returns the filled report. The properties must be set before the call, since they
    ''' are the keys for the header, detail, store and option lookups. It throws
    ''' ApplicationException when the header or detail lookup returns Nothing, "" or "No Record
    ''' Found", or when a store lookup returns no StoreDetails element.
    ''' </summary>
    Public Function CreatePrint() As Object Implements ITIPrint.CreatePrint
        ''Variable declarations
        ''------------------------------
        Dim TransferInCopyHeaderXML As String
        Dim FunctName As String
        Dim TransferInCopyDetailXML As String
        Dim ToStoreName As String
        Dim ToAddress1 As String
        Dim ToAddress2 As String
        Dim ToAddress3 As String
        Dim ToLandLine As String
        Dim ToPhone As String
        Dim ToTinNumber As String
        Dim ToCinNO As String
        Dim strClientName As String
        Dim FromStoreName As String
        Dim FromAddress1 As String
        Dim FromAddress2 As String
        Dim FromAddress3 As String
        Dim FromLandLine As String
        Dim FromPhone As String
        Dim FromTinNumber As String
        Dim FromCinNO As String
        Dim ds As DataSet
        Dim tr As String
        Dim Value As Double
        Dim TranValidty As String
        Dim doc As XmlDocument
        Dim p As Boolean
        Dim Taxes As ArrayList
        Dim AllProdPrices As String
        Dim Prod_Price As String
        Dim RowCount As Integer
        Dim Store_Detail As XmlNode
        Dim tmp As String
        Dim xmlToStoreDetail As XmlDocument
        Dim opt4store As Option4Store
        Dim Tax As Tax
        Dim taxValue As Double = 0.0

        ''Assign the empty array to the variable which asigns the tax on the particular transfer in enty
        Taxes = New ArrayList()
        Dim tx As String = ""
        Value = 0
        Dim arrTemp As New ArrayList
        Dim ColumnTemp(1) As DataColumn
        Dim SetupName As New ArrayList
        Dim tmpPath As String = ""
        ''------------------------------
        ''End of Variable declaration

        Try

            ' The connection is opened only when it is not already open, and this method never
            ' closes it.
            Con = Helper.GetConnection()

            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If

            ''Fetching records for the Particular Transfer In Donot-it Report Format For the Year period
            ''------------------------------------------------------------
            Dim tinNumber As String = Print_TransactionSeries & CType(Print_TransactionNumber, String)

            ' The header call gets the date under fDate, while the detail call below gets it under
            ' gDate. Each table is built for its own helper, so keep the keys as they are.
            ParamTable = New Hashtable
            ParamTable.Add("fDate", Print_TransactionDate)
            ParamTable.Add("gNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ParamTable.Add("FSCode", Print_FromStoreCode)
            TransferInCopyHeaderXML = TIPrintHelper.GetTransferInCopyHeader4Print(Con, ParamTable)

            ''Checking the TransferInCopyHeaderXML Dataset is null
            ''---------------------------------------------------------------
            If (TransferInCopyHeaderXML Is Nothing Or TransferInCopyHeaderXML = "No Record Found" Or TransferInCopyHeaderXML = "") Then
                ' In Visual Basic a Nothing string compares equal to "", so a missing result is
                ' caught here too. The returned text is appended so the message shows which marker
                ' came back.
                Throw New ApplicationException("Invalid Header: " & TransferInCopyHeaderXML)
            End If
            ''End of TransferInCopyHeaderXML Dataset check
            ''------------------------------------------------------------
            ParamTable = New Hashtable
            ParamTable.Add("gDate", Print_TransactionDate)
            ParamTable.Add("gNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ParamTable.Add("FSCode", Print_FromStoreCode)

            TransferInCopyDetailXML = TIPrintHelper.GetTransferInCopyDetail4Print(Con, ParamTable, 0, "0.00")

            If (TransferInCopyDetailXML Is Nothing Or TransferInCopyDetailXML = "No Record Found" Or TransferInCopyDetailXML = "") Then
                Throw New ApplicationException("Invalid Detail: " & TransferInCopyDetailXML)
            End If
            Dim xr As New XtraBellalor

            ''Check the TransferInCopyHeaderXML is not equal to "No Records" go to the Condition with the help of boolean operator 
            ''-------------------------------------------------------------------------------------------------------------
            If TransferInCopyHeaderXML <> "No Records" Then
                ''Call the stored procedure for the bill Detial for particular store code
                ''-------------------------------------------------------------
                tmp = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_FromStoreCode)
                '' Call the stored procedure for the Header Detial for the Particular store 
                ''-------------------------------------------------------------------------------------
                If (tmp.Contains("<StoreDetails>")) Then
                    ' This first lookup is made with Print_FromStoreCode, and its values fill the
                    ' To* fields and ToStoreName.
                    xmlToStoreDetail = New XmlDocument
                    xmlToStoreDetail.LoadXml(tmp)
                Else
                    Throw New ApplicationException(FunctName & " - ssp_GetStoreDetails4PrintOut")
                End If
                ''------------------------------
                ''Getting the contents of the Header Detial into respective variable 
                ''-------------------------
                Store_Detail = xmlToStoreDetail.DocumentElement.SelectSingleNode("//StoreDetails/Store")
                '' Assigning the respective variable   address1 
                ''------------------------------------
                ToAddress1 = Store_Detail.Attributes("Address1").Value
                '' Assigning the respective variable   address2 
                ''------------------------------------
                ToAddress2 = Store_Detail.Attributes("Address2").Value
                '' Assigning the respective variable   address3 
                ''------------------------------------
                ToAddress3 = Store_Detail.Attributes("Address3").Value
                ''------------------------------------
                '' Assigning the respective variable   LandLine 
                ''------------------------------------
                ToLandLine = Store_Detail.Attributes("LandLine").Value
                ' The client name is shown both in lblSetup here and in lblSetupName further down.
                strClientName = Setup.GetClientName(Con)
                xr.lblSetup.Text = strClientName
                '' Assigning the respective variable   StoreName 
                ''------------------------------------
                If (Store_Detail.Attributes("StoreAbbrevation").Value <> "") Then
                    ToStoreName = Store_Detail.Attributes("StoreName").Value + "(" + Store_Detail.Attributes("StoreAbbrevation").Value + ")"
                    ' FromStoreName is set again after the second lookup, so this value does not
                    ' reach the report. Name and abbreviation are joined without a space, so
                    ' StoreName "Main" with abbreviation "MN" gives "Main(MN)".
                    FromStoreName = Store_Detail.Attributes("StoreName").Value + "(" + Store_Detail.Attributes("StoreAbbrevation").Value + ")"
                Else
                    ToStoreName = Store_Detail.Attributes("StoreName").Value
                    FromStoreName = Store_Detail.Attributes("StoreName").Value
                End If
                ''--------------------------------------------------------------------------------
                ToTinNumber = Store_Detail.Attributes("TINNumber").Value
                ToCinNO = Store_Detail.Attributes("DLNumber").Value
                ' Prod_Price comes from the Precision attribute of the first store lookup and is
                ' passed to the report's Precision parameter.
                Prod_Price = Helper.GetPrecision4FormatFnc(Store_Detail.Attributes("Precision").Value)
                AllProdPrices = Helper.GetPrecision4XtraReportQty(Con, False, Print_FromStoreCode, False, Nothing, False, Nothing)

                ''Call the stored procedure for the bill Detial for frompartricular store code header 
                ''----------------------------------------------------------------------------
                tmp = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
                ''Call the stored procedure for the bill Detial for frompartricular store code detail 
                ''-----------------------------------------------------------------------
                If (tmp.Contains("<StoreDetails>")) Then
                    ' This second lookup is made with Print_StoreCode and fills the From* fields.
                    ' It also replaces the FromStoreName set above.
                    xmlToStoreDetail = New XmlDocument
                    xmlToStoreDetail.LoadXml(tmp)
                Else
                    Throw New ApplicationException(FunctName & " - ssp_GetStoreDetails4PrintOut")
                End If
                ''-----------------------
                Store_Detail = xmlToStoreDetail.DocumentElement.SelectSingleNode("//StoreDetails/Store")
                ''Getting the  address1 
                ''----------------------------------------------
                FromAddress1 = Store_Detail.Attributes("Address1").Value
                ''Getting the assign the address2 
                ''----------------------------------------------
                FromAddress2 = Store_Detail.Attributes("Address2").Value
                ''Getting the assign the address3 
                ''----------------------------------------------
                FromAddress3 = Store_Detail.Attributes("Address3").Value
                ''------------------------------------
                FromStoreName = Store_Detail.Attributes("StoreName").Value
                FromTinNumber = Store_Detail.Attributes("TINNumber").Value
                ''Getting the from CinNO 
                ''-----------------------
                FromCinNO = Store_Detail.Attributes("DLNumber").Value
                '' Getting the from LandLine 
                ''-------------------------
                FromLandLine = Store_Detail.Attributes("LandLine").Value
                If (Store_Detail.Attributes("StoreAbbrevation").Value <> "") Then
                    '' assigning the From Tostoer Name 
                    ''-------------------------------------
                    FromStoreName = Store_Detail.Attributes("StoreName").Value + "(" + Store_Detail.Attributes("StoreAbbrevation").Value + ")"
                Else
                    FromStoreName = Store_Detail.Attributes("StoreName").Value
                End If
                ' From here on Store_Detail points at the TransferIn header node, not at a store.
                ' Every later attribute read (TransactionValidity, InvoiceNumber, TransferInDate,
                ' UserName, Remarks) comes from the slip header.
                doc = New XmlDocument()
                doc.LoadXml(TransferInCopyHeaderXML)
                '' Checking the doc.DocumentElement.SelectSingleNode("//TransferInCopy/TransferIn") node 
                ''-----------------------------------------------------------------------------------
                Store_Detail = doc.DocumentElement.SelectSingleNode("//TransferInCopy/TransferIn")
                ' The footer message starts as the general option value. When the option is store
                ' specific, the value for Print_FromStoreCode replaces it. If that store has no
                ' row, Option4StoreNotFoundException is swallowed and the general value stays.
                OP = New OptionParameter("OptionGroupID=1 and ParameterKey='TOutFooterMsg'", Con)
                tr = OP.ParameterValue
                If OP.IsStoreSpecific Then
                    Try
                        ''Creating the opt4store Object to fetch the OptionGroupID and StoreCode
                        '' -------------------------
                        opt4store = New Option4Store("OptionGroupID=1 AND ParameterID=" & _
                                    OP.ParameterID & " AND StoreCode=" & Print_FromStoreCode, Con)
                        tr = opt4store.StoreSpecificValue
                    Catch ex As Fennoren.Shopaid.Option4StoreNotFoundException
                    End Try
                End If

                '' Getting the Xtra cell from store to the Respective variable
                ''----------------------------------------------------------
                xr.cellFromStore.Text = FromStoreName
                ' Address parts are joined with line breaks and empty parts are skipped. Each
                ' later part appends to the cell's current text, and the last part gets no
                ' trailing break.
                If (FromAddress1 <> "") Then
                    ''Getting the Xtra cell   FromAddress1  to the Respective variable
                    ''----------------------------------------------------------
                    xr.cellFromAddress.Text = FromAddress1 & vbNewLine

                End If
                If (FromAddress2 <> "") Then
                    ''Getting the Xtra cell    FromAddress2  to the Respective variable
                    ''----------------------------------------------------------
                    xr.cellFromAddress.Text = xr.cellFromAddress.Text & FromAddress2 & vbNewLine
                End If
                If (FromAddress3 <> "") Then
                    ''Getting the Xtra cell    FromAddress3  to the Respective variable
                    ''----------------------------------------------------------
                    xr.cellFromAddress.Text = xr.cellFromAddress.Text & FromAddress3
                End If
                ' Phone, TIN and CIN lines follow the same rule: each present value appends to the
                ' cell's current text, and empty ones are skipped.
                If (FromLandLine <> "") Then
                    ''Getting the Xtra cell    FromLandLine to the Respective variable
                    ''----------------------------------------------------------
                    xr.cellFromPhone.Text = Trim("Phone : " & FromLandLine) & vbNewLine
                End If
                If (FromTinNumber <> "") Then
                    '' Change the FromPhone variable
                    ''-----------------------------------
                    xr.cellFromPhone.Text = xr.cellFromPhone.Text & Trim("TIN Number : " & FromTinNumber) + vbNewLine
                End If
                ' The CIN label is padded with spaces to 13 characters, the same width as "TIN
                ' Number : ", so the colons line up in a fixed-width font. Trim only removes
                ' spaces at the ends of the whole line.
                If (FromCinNO <> "") Then
                    ''change the For FromPhone variable
                    ''-----------------------------------
                    xr.cellFromPhone.Text = xr.cellFromPhone.Text & Trim("CIN No     : " & FromCinNO)
                End If
                Dim str As New System.Text.StringBuilder
                xr.cellToStoreName.Text = ToStoreName
                If (ToAddress1 <> "") Then
                    ''Getting the Xtra cell    ToAddress1 to the Respective variable
                    ''----------------------------------------------------------
                    xr.cellToAddress1.Text = ToAddress1 & vbNewLine
                End If
                If (ToAddress2 <> "") Then
                    ''Getting the Xtra cell   ToAddress2  to the Respective variable
                    ''----------------------------------------------------------
                    xr.cellToAddress1.Text = xr.cellToAddress1.Text & ToAddress2 & vbNewLine

                End If
                If (ToAddress3 <> "") Then
                    ''Getting the Xtra cell   ToAddress3  to the Respective variable
                    ''----------------------------------------------------------
                    xr.cellToAddress1.Text = xr.cellToAddress1.Text & ToAddress3

                End If

                If (ToLandLine <> "") Then
                    ''Getting the Xtra cell   ToLandLine  to the Respective variable
                    ''----------------------------------------------------------
                    xr.cellToPhone.Text = Trim("Phone : " & ToLandLine) & vbNewLine
                End If
                If (ToTinNumber <> "") Then
                    ''change the For ToPhone variable
                    ''-----------------------------------
                    xr.cellToPhone.Text = xr.cellToPhone.Text & Trim("TIN Number : " & ToTinNumber) + vbNewLine
                End If
                If (ToCinNO <> "") Then
                    ''change the For ToPhone variable
                    ''-----------------------------------
                    xr.cellToPhone.Text = xr.cellToPhone.Text & Trim("CIN No     : " & ToCinNO)
                End If
                ''Check Greater than the Store_Detail.Attributes.Count 
                ''-------------------------------------------------------------
                If (Store_Detail.Attributes.Count > 0) Then
                    ''check the doc."Transaction Validity Attribute value Equals Zero
                    ''-------------
                    If (Store_Detail.Attributes("TransactionValidity").Value = 0) Then
                        ' TransactionValidity is attribute text compared with a number, so Visual
                        ' Basic converts it, and a non-numeric value throws. For 0 the heading is
                        ' two blank lines, then "Stock " and the Type property. For example, Type
                        ' "Transfer In" gives "Stock Transfer In". Any value other than 0 or 1
                        ' leaves the heading as designed.
                        xr.CellHead.Text = vbNewLine & vbNewLine & "Stock " & Type & vbNewLine
                        '' When the condition equal to 1
                        ''------------------------------
                    ElseIf (Store_Detail.Attributes("TransactionValidity").Value = 1) Then
                        ' Validity 1 marks a cancelled copy and replaces the whole heading text.
                        xr.CellHead.Text = " Stock Transferout Copy  Cancelled"
                    End If
                    ''To transffer In destil 
                    ''-----------------------
                    xr.lblTONo.Text = ": " & tinNumber
                    ''Xtra Text in the Date format
                    ''-----------------------------
                    xr.lblinvno.Text = Store_Detail.Attributes("InvoiceNumber").Value
                    ' Dates are shown as the raw attribute text, with no date formatting applied
                    ' here.
                    xr.lblTODate.Text = Store_Detail.Attributes("TransferInDate").Value
                End If
                ''Dataset contains name 
                ''-------------------------
                ds = New DataSet("ProductDetail")
                ''Checking the TransferInCopyDetailXML contain "No Record was Found"
                ''--------------------------------------------------------------
                If (TransferInCopyDetailXML <> "No Record Found") Then
                    ' ReadXml builds the tables from the element names in the detail XML. The next
                    ' line needs a table named TransferinDetail; if the XML has none, Tables
                    ' returns Nothing and the Rows access throws.
                    Dim strReader As New System.IO.StringReader(TransferInCopyDetailXML)
                    ds.ReadXml(strReader)
                    '' Getint the RowCount of the Dataset  
                    ''------------------------------------
                    RowCount = ds.Tables("TransferinDetail").Rows.Count
                    ' Rows loaded by ReadXml are in the Added state, and AcceptChanges marks them
                    ' Unchanged before the report binds to them.
                    ds.Tables("TransferinDetail").AcceptChanges()
                    ds.AcceptChanges()
                    ''Data source binding is assigned to Ds."Productdetail" 
                    ''-------------------------------------------------
                    xr.DataSource = ds
                    ''Getting the Tax description from the Respective Dataset 
                    ''DataSet ds 'Productdetail' Tables Row Column Vlaue => Text
                    ''-----------------------------------
                    ''Tax Fetching  the Option screen 
                    ''---------------------------
                    Tax = New Tax("Description='" + ds.Tables(0).Rows(0)("TaxDescription").ToString.Replace("'", "''") + "'", Con)
                    ''Assigning the tax value to the respective variable 
                    ''-------------------------------------------------
                    If (Tax.LocalSalesTax = 0) Then
                        ' The tax is looked up by the description on the first detail row only,
                        ' with single quotes doubled so the filter stays one string literal. A
                        ' detail set with no rows throws here. The local sales tax is shown unless
                        ' it is zero, in which case the central sales tax is used.
                        tx = Tax.CentralSalesTax
                    Else
                        tx = Tax.LocalSalesTax
                    End If
                    ' DataMember names ProductDetail, the same name the field bindings below use
                    ' as their prefix.
                    xr.DataMember = "ProductDetail"
                    ''Xtra Data bind to the respective Dataset element 
                    ''Data source bind to the xtraReport.DataMember
                    ''Dataset 'Productdetail' table Name 
                    ''DataMember value assing the Productdetail table
                    ''---------------------
                    xr.CellSNo.DataBindings.Add("Text", ds, "ProductDetail.SNo")
                    xr.cellPName.DataBindings.Add("Text", ds, "ProductDetail.ProductName")
                    xr.CellPCode.DataBindings.Add("Text", ds, "ProductDetail.ProductCode")
                    xr.CellSubCategoryII.DataBindings.Add("Text", ds, "ProductDetail.SubCategoryII")
                    xr.cellColor.DataBindings.Add("Text", ds, "ProductDetail.Color")
                    xr.CellSize.DataBindings.Add("Text", ds, "ProductDetail.Size")
                    xr.cellQty.DataBindings.Add("Text", ds, "ProductDetail.Quantity")
                    '' cell Value Bind the ds 'ProductDetail' Table to ProductDetail.CPValue
                    ''------------------------
                    xr.cellMRP.DataBindings.Add("Text", ds, "ProductDetail.CPValue")
                    ''Cell Amount Bind the Ds 'ProducatDetail' Table to PrductDetail.GrossAmount
                    ''-----------------------------------
                    xr.cellAmount.DataBindings.Add("Text", ds, "ProductDetail.GrossAmount")
                    '' This pASSED UNDER THE key 'Precision'
                    ''------------------------------------------
                    xr.Parameters.Item("Precision").Value = Prod_Price
                    '' XR 'cellTotalQty' Binded By Ds  'ProductDetail'   Quantity  
                    ''-----------------------
                    xr.cellTotalQty.DataBindings.Add("Text", ds, "ProductDetail.Quantity")
                    p = Helper.GetOptionValue(1, 20, Print_FromStoreCode, Con, Nothing)
                    Dim j As Integer
                    Value = 0
                    Dim k As Integer
                    For j = 0 To ds.Tables(0).Rows.Count - 1
                        ' Rows whose GrossAmount is empty are skipped for both totals, so their
                        ' TotalTax is not counted either; a DBNull value gives "" from ToString.
                        ' The sum is shown as "##,##0.00", so rows of 1000.5 and 234.25 give
                        ' "1,234.75".
                        If (ds.Tables(0).Rows(j).Item("GrossAmount").ToString = "") Then
                        Else
                            Value = Value + ds.Tables(0).Rows(j).Item("GrossAmount")
                            taxValue = taxValue + ds.Tables(0).Rows(j).Item("TotalTax")
                        End If
                    Next j
                    ''Total Amount assign the Value To the xtra report Label Only two decimal Format
                    ''------------------------------------------------
                    xr.cellTotalAmount.Text = Format(Value, "##,##0.00")
                    xr.lblTrDate.Text = Store_Detail.Attributes("TransferInDate").Value
                    xr.lblSetupName.Text = strClientName
                    ''----------------
                    ''UserName is passed to XtraReports UserName label
                    ''-------------------------------------------
                    xr.lblUserName.Text = Store_Detail.Attributes("UserName").Value
                    ''Total tax is not Zero: show the Tax Descrption
                    ''--------------------------------------------------
                    If (taxValue <> 0) Then
                        ' The tax description appears only when the summed tax is nonzero.
                        xr.lblTaxdesc.Text = tx
                    End If
                    xr.lblStatus.Text = "Goods received in good condition"
                    'Remarks are passed to XtraReports lblRemarks
                    '------------------------------------------
                    If (Store_Detail.Attributes("Remarks").Value <> "") Then
                        xr.lblRemarks.Text = "Remarks : " & Store_Detail.Attributes("Remarks").Value
                    Else
                        ' The label is cleared so an empty remark leaves no text on the slip.
                        xr.lblRemarks.Text = ""
                    End If

                    ' The terms file is found through MapPath on the current web request, so
                    ' HttpContext.Current must be set. When the file is missing, the terms area
                    ' keeps its designed content.
                    If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/transferinpages/transferins/Terms.rtf")) Then
                        xr.lblTerms.LoadFile(System.Web.HttpContext.Current.Request.MapPath("/shopaid/transferinpages/transferins/Terms.rtf"))
                    End If

                    ''Option Screen get Two Type of footer msg one is normal another one is Store Specific Msg
                    ''xr="XtraReport Widget msg" = Option Screen Report Import from xr.lblGreetings would be normal or store specift
                    '------------------------------------------------------------------------------------------
                    xr.lblGreetings.Text = tr
                End If
            End If
            'Exit Try to Begin of XrReport
            '-------------------------------
            Return xr
        Catch ex As Exception
            'Catch the Exception to the Trow Statement
            '----------------------------------------
            Throw ex
        End Try
    End Function

    Public Property FilePath() As String Implements ITIPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Public Property ImagePath() As String Implements ITIPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal Value As String)
            Print_ImagePath = Value
        End Set
    End Property

    Public Property Mode() As String Implements ITIPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' StoreCode drives the second store lookup, which fills the From* fields on the slip.
    ''' </summary>
    Public Property StoreCode() As Integer Implements ITIPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements ITIPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements ITIPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements ITIPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements ITIPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    ''' <summary>
    ''' FromStoreCode drives the first store lookup, which fills the To* fields, and also the
    ''' precision and option lookups.
    ''' </summary>
    Public Property FromStoreCode() As Integer Implements ITIPrint.FromStoreCode
        Get
            Return Print_FromStoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_FromStoreCode = Value
        End Set
    End Property

    ''' <summary>
    ''' Type is placed after "Stock " in the heading when the transaction validity is 0.
    ''' </summary>
    Public Property Type() As String Implements ITIPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property
End Class

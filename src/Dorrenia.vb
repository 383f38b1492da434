' Builds the printed report for one received-goods transaction and hands it back as an Object.
' Callers set the properties first: StoreCode, TransactionDate, TransactionSeries and
' TransactionNumber pick the record, and isTempGRN chooses between the temporary and regular copy
' queries. CreatePrint runs in one pass. It reads the header and line items as XML, fills an
' RInvoiceGeneral report with store, supplier, amount, date, cancellation, product,
' additional-cost and tax-group data, and returns it. One connection, held in the Con field, is
' opened at the start and closed in the Finally block whether or not the build succeeds. A stepNo
' counter advances through the stages, so any failure surfaces as an ApplicationException naming
' the last stage reached.
Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Drawing
Imports Fennoren.Shopaid.Gds.Client
Imports Fennoren.Invoice.Common
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Util4InvoicePrint
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports Fennoren.Web.Help
Imports Fennoren.Shopaid.Gds.Server
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Gds

''' <summary>
''' Implements IInvoicePrint. The properties below only hold the request values, and CreatePrint
''' does all the work in one call, reading them together with the database.
''' </summary>
Public Class Dorrenia
    Implements IInvoicePrint

    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
	Private Print_isTempGrn As Boolean
	Private Print_ImagePath As String
	''' <summary>
	''' Connection shared by every query in CreatePrint. It is reassigned at the start of each call
	''' and closed in that call's Finally block.
	''' </summary>
	Private Con As System.Data.Common.DbConnection
	Private StoreDetails As String
	Private StoreXML As System.Xml.XmlDocument
	Private StoreNode As System.Xml.XmlNode
	Private SupplierDetails As String
	Private SupplierXML As System.Xml.XmlDocument
	Private SupplierNode As System.Xml.XmlNode
	Private PrecisionValue As String
	Private PrecisionText As String
	Private Summary As XRSummary
	''' <summary>
	''' AdditionalCostParamTable and ACDataset are rebuilt on each CreatePrint call. Afterwards they
	''' still hold that call's additional-cost query parameters and results.
	''' </summary>
	Private AdditionalCostParamTable As Hashtable
	Private ACDataset As DataSet

    ''' <summary>
    ''' The caller must set StoreCode, TransactionDate, TransactionSeries, TransactionNumber and
    ''' isTempGRN beforehand; apart from the database, these are the only inputs read here. Any
    ''' exception is rethrown with the stepNo reached. For example, 'Error At : 21' means the
    ''' failure happened after the due-date stage began and before stage 22.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IInvoicePrint.CreatePrint
		Dim ProductDS, InvoiceDS As DataSet
		Dim InvoiceReport As RInvoiceGeneral
		Dim invParamTable As Hashtable
		Dim copyDetail, ClientName As String
		Dim copyHeader, Pdate, InvDate, Gdate As String
		Dim strPrecisionValue, strPrecision, strPrecision4Reports As String
		Dim PONumber, PODate As String
		Dim strPrecision4Text As String
		Dim storeid As Integer
		Dim rowFound As DataRow
		Dim strDueDate As String
		Dim xmlDoc As System.Xml.XmlDocument
		Dim SupplierInfoNode As System.Xml.XmlNode
		Dim TaxTable As DataTable
		Dim GrnDate() As String
		Dim TotalAdditionalCost As Double
		Dim col(1) As DataColumn
		Dim FontName As String
		Dim objStore As Fennoren.Shopaid.Data4Sql.Store
		' stepNo records the stage reached and is read only by the Catch block to build the error
		' message.
		Dim stepNo As UShort = 0

		Try
			stepNo = 1
			'Open database connection
        Con = Helper.GetConnection()
        ' The state check lets this work whether or not GetConnection returns an already open
        ' connection, because Open on an open DbConnection throws.
        If Me.Con.State <> ConnectionState.Open Then
          Me.Con.Open()
        End If
			stepNo = 2
			storeid = Print_StoreCode

			'Get Precision
			strPrecisionValue = Helper.GetOptionValue(ModuleId.Material, OptionId.SNP_OPTION_FOR_PRECISION_VALUE, storeid, Con, Nothing)
			strPrecision = Helper.GetPrecision4FormatFnc(CInt(strPrecisionValue))
			strPrecision4Reports = Helper.GetStorePrecision4Reports(CInt(strPrecisionValue))
			stepNo = 3

			'Set the Invoice Header Param
			InvoiceReport = New RInvoiceGeneral
            invParamTable = New Hashtable
            Pdate = Format(Print_TransactionDate, "yyyy-MM-dd")
            stepNo = 4
            ' These four keys identify the transaction for the copy-header and copy-detail
            ' helpers. The same key names are reused later for the additional-cost query, but
            ' filled with the GRN values from the header.
            invParamTable.Add("gDate", Print_TransactionDate)
            invParamTable.Add("gSeries", Print_TransactionSeries)
            invParamTable.Add("gNumber", Print_TransactionNumber)
            invParamTable.Add("SCode", Print_StoreCode)
            stepNo = 5
            ' The store is looked up through a filter string built from the store code. Its
            ' Precision gives strPrecision4Text, the format for the store-currency total, the
            ' additional cost and the tax-group cells; it can differ from the option-based
            ' strPrecision.
            objStore = New Fennoren.Shopaid.Data4Sql.Store("StoreCode=" & CStr(Print_StoreCode), Con)
            strPrecision4Text = Helper.GetPrecision4FormatFnc(objStore.Precision)
            stepNo = 6

            ' isTempGRN switches both the header query and the detail query to their temporary
            ' variants. The two checks must stay in step, or the header and the lines would come
            ' from different sources.
            If isTempGRN = False Then
                copyHeader = InvoicePrintHelper.GetInvoiceCopyHeader4Print(Con, invParamTable)

            Else
                copyHeader = InvoicePrintHelper.GetTempInvoiceCopyHeader4Print(Con, invParamTable)
            End If
            stepNo = 7
            If isTempGRN = False Then
                copyDetail = InvoicePrintHelper.GetInvoiceCopyDetail4Print(Con, invParamTable, 0)

            Else
                copyDetail = InvoicePrintHelper.GetTempInvoiceCopyDetail4Print(Con, invParamTable, 0)
            End If
            stepNo = 8

            ' Both helpers return XML text that ReadXml turns into tables. Only the first table is
            ' used, and from the header only its first row, so an empty header result fails at the
            ' first Rows(0) access.
            Dim StrReader As New StringReader(copyHeader)
            InvoiceDS = New DataSet
            InvoiceDS.ReadXml(StrReader)
            stepNo = 9

            Dim invoiceCopySR As New StringReader(copyDetail)
            ProductDS = New DataSet()
            ProductDS.ReadXml(invoiceCopySR)
            ' The rename is required because the DataMember and every binding path below refer to
            ' 'Products'.
            ProductDS.Tables(0).TableName = "Products"
            stepNo = 10
            ' ReadXml without a schema infers columns as strings. TotalAmount1 and TotalTax1 are
            ' Double expression copies, so the subtraction in Gross is numeric. Example:
            ' TotalAmount 118 and TotalTax 18 give Gross 100, which later feeds the tax groups.
            ProductDS.Tables(0).Columns.Add("TotalAmount1", System.Type.GetType("System.Double"), "TotalAmount")
            ProductDS.Tables(0).Columns.Add("TotalTax1", System.Type.GetType("System.Double"), "TotalTax")
            ProductDS.Tables(0).Columns.Add("Gross", System.Type.GetType("System.Double"), "TotalAmount1-TotalTax1")
            Dim strPrecision4Trans As String
            stepNo = 11
            Dim st As New StringBuilder
            ClientName = Setup.GetClientName(Con)
            InvoiceReport.lblsup.Text = ClientName
            stepNo = 12

            ' The title starts as GRN or GRN-Cancelled based on TransactionValidity. The TransID
            ' checks run afterwards and override it, and TransID 4 overrides it again near the
            ' end, so the last matching rule decides the printed title.
            If (Val(InvoiceDS.Tables(0).Rows(0).Item("TransactionValidity")) = 1) Then
                InvoiceReport.XrLabel2.Text = "GRN-Cancelled"
            Else
                InvoiceReport.XrLabel2.Text = "GRN"
            End If
            If InvoiceDS.Tables(0).Rows(0).Item("TransID") = 19 Then
                InvoiceReport.XrLabel2.Text = "SUPPLIER DC"
            ElseIf InvoiceDS.Tables(0).Rows(0).Item("TransID") = 67 Then
                InvoiceReport.XrLabel2.Text = "SUPPLIER DC RETURN"
            End If
            stepNo = 13

            Dim strStoreDetails As String
            Dim storeXmlDoc As System.Xml.XmlDocument
            Dim StoreInfo As System.Xml.XmlNode

            ' The procedure returns either store XML or, when the text lacks a StoreDetails
            ' element, a message. That message is thrown together with the procedure name.
            strStoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", storeid)
            If strStoreDetails.Contains("<StoreDetails>") = True Then
                storeXmlDoc = New System.Xml.XmlDocument()
                storeXmlDoc.LoadXml(strStoreDetails)
            Else
                Throw New ApplicationException(strStoreDetails & " - " & "ssp_GetStoreDetails4PrintOut")
            End If
            stepNo = 14
            ' The Store node and every attribute read below must exist. Otherwise the Value access
            ' throws and the Catch reports the current stage.
            StoreInfo = storeXmlDoc.SelectSingleNode("//StoreDetails/Store")
            ' A non-empty store ShortDescription is added in parentheses to the Rate, Amount and
            ' Additional Cost captions, so a value D gives 'Rate(D)'.
            If StoreInfo.Attributes("ShortDescription").Value <> String.Empty Then
                InvoiceReport.XrTableCell36.Text = "Rate" & "(" & StoreInfo.Attributes("ShortDescription").Value & ")"
                InvoiceReport.XrTableCell18.Text = "Amount" & "(" & StoreInfo.Attributes("ShortDescription").Value & ")"
                InvoiceReport.XrLabel4.Text = "Additional Cost" & "(" & StoreInfo.Attributes("ShortDescription").Value & ")"
            End If
            stepNo = 15
            ' The header text is built in this order: Address1, a line break, Address2 after a
            ' comma, a line break, Address3 after a comma, the lowercased city name when City is
            ' not 0, '-' and the pincode, a line break, and the phone. The line breaks are added
            ' even when an address line is empty.
            If StoreInfo.Attributes("Address1").Value <> "" Then
                st.Append(StoreInfo.Attributes("Address1").Value)
            End If
            st.Append(vbNewLine)
            If StoreInfo.Attributes("Address2").Value <> "" Then
                st.Append("," & StoreInfo.Attributes("Address2").Value)
            End If
            st.Append(vbNewLine)
            If StoreInfo.Attributes("Address3").Value <> "" Then
                st.Append("," & StoreInfo.Attributes("Address3").Value)
            End If
            If StoreInfo.Attributes("City").Value <> 0 Then
                st.Append(LCase(StoreInfo.Attributes("CityName").Value))
            End If

            If StoreInfo.Attributes("Pincode").Value <> "" Then
                st.Append("-" & StoreInfo.Attributes("Pincode").Value)
            End If
            st.Append(vbNewLine)
            If StoreInfo.Attributes("LandLine").Value <> "" Then

                st.Append("Phone : " & StoreInfo.Attributes("LandLine").Value)
            End If

                InvoiceReport.lblHeader.Text = st.ToString


                ' Each registration number gets its caption only when present. Otherwise the label
                ' is cleared, so no bare caption prints.
                If StoreInfo.Attributes("DLNumber").Value <> "" Then
                    InvoiceReport.lblStoreDLNumber.Text = "DL No    " & StoreInfo.Attributes("DLNumber").Value
                Else
                    InvoiceReport.lblStoreDLNumber.Text = ""
                End If
            If StoreInfo.Attributes("TINNumber").Value <> "" Then
                InvoiceReport.lblStoreTIN.Text = "TIN No  " & StoreInfo.Attributes("TINNumber").Value
            Else
                InvoiceReport.lblStoreTIN.Text = ""
            End If
            If StoreInfo.Attributes("CSTNumber").Value <> "" Then
                InvoiceReport.lblStoreCst.Text = "CST No  " & StoreInfo.Attributes("CSTNumber").Value
            Else
                InvoiceReport.lblStoreCst.Text = ""
            End If
            stepNo = 16

            Dim strSupplierDetails As String
            ' The supplier is found by the SupplierCode from the transaction header. The result
            ' follows the same rule as the store query: XML on success, otherwise a message that
            ' is thrown.
            strSupplierDetails = Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", InvoiceDS.Tables(0).Rows(0).Item("SupplierCode"))
            If strSupplierDetails.Contains("<SupplierDetails>") = True Then
                xmlDoc = New System.Xml.XmlDocument()
                xmlDoc.LoadXml(strSupplierDetails)
            Else
                Throw New ApplicationException(strSupplierDetails & "- " & "ssp_GetSupplierDetails4PrintOut")
            End If
            stepNo = 17

            SupplierInfoNode = xmlDoc.SelectSingleNode("//SupplierDetails/Supplier")

            ' Unlike the other supplier fields, SupplierName is copied without an emptiness check.
            InvoiceReport.lblSupplier.Text = SupplierInfoNode.Attributes.GetNamedItem("SupplierName").Value
            ' The supplier ShortDescription tags the invoice, GRN, rate and amount captions, as
            ' the store value does for its own columns.
            If SupplierInfoNode.Attributes("ShortDescription").Value <> String.Empty Then
                InvoiceReport.XrTableCell14.Text = "Inv Amt" & "(" & SupplierInfoNode.Attributes("ShortDescription").Value & ")"
                InvoiceReport.XrTableCell16.Text = "GRN Amt" & "(" & SupplierInfoNode.Attributes("ShortDescription").Value & ")"
                InvoiceReport.XrTableCell37.Text = "Rate" & "(" & SupplierInfoNode.Attributes("ShortDescription").Value & ")"
                InvoiceReport.XrTableCell39.Text = "Amount" & "(" & SupplierInfoNode.Attributes("ShortDescription").Value & ")"
            End If
            Dim strAddress1 As New StringBuilder
            stepNo = 18
            ' Each non-empty supplier field becomes its own line. The third address line ends with
            ' a period instead of a comma.
            If SupplierInfoNode.Attributes("SPAddress1").Value <> String.Empty Then
                strAddress1.Append(SupplierInfoNode.Attributes.GetNamedItem("SPAddress1").Value & "," & vbNewLine)
            End If
            If SupplierInfoNode.Attributes("SPAddress2").Value <> String.Empty Then
                strAddress1.Append(SupplierInfoNode.Attributes.GetNamedItem("SPAddress2").Value & "," & vbNewLine)
            End If
            If SupplierInfoNode.Attributes("SPAddress3").Value <> String.Empty Then
                strAddress1.Append(SupplierInfoNode.Attributes.GetNamedItem("SPAddress3").Value & "." & vbNewLine)
            End If
            If SupplierInfoNode.Attributes("SupplierCode").Value <> String.Empty Then
                strAddress1.Append("Supp Code  " & SupplierInfoNode.Attributes.GetNamedItem("SupplierCode").Value & vbNewLine)
            End If

            If SupplierInfoNode.Attributes.GetNamedItem("TDCSTNumber").Value <> "" Then
                strAddress1.Append("CST No       " & SupplierInfoNode.Attributes.GetNamedItem("TDCSTNumber").Value & vbNewLine)
            End If

            If SupplierInfoNode.Attributes.GetNamedItem("TDTINNumber").Value <> "" Then
                strAddress1.Append("TIN No       " & SupplierInfoNode.Attributes.GetNamedItem("TDTINNumber").Value & vbNewLine)
            End If
            If SupplierInfoNode.Attributes.GetNamedItem("TDDLNumber").Value <> "" Then
                strAddress1.Append("DL.No         " & SupplierInfoNode.Attributes.GetNamedItem("TDDLNumber").Value & vbNewLine)
            End If
            ' Only one phone number prints: the landline when present, otherwise the mobile.
            If SupplierInfoNode.Attributes.GetNamedItem("SPLandLine").Value <> "" Then
                strAddress1.Append("Phone No   " & SupplierInfoNode.Attributes.GetNamedItem("SPLandLine").Value & vbNewLine)
            ElseIf SupplierInfoNode.Attributes.GetNamedItem("SPMobile").Value <> "" Then
                strAddress1.Append("Phone No   " & SupplierInfoNode.Attributes.GetNamedItem("SPMobile").Value & vbNewLine)
            End If
            stepNo = 19
            InvoiceReport.lblSupAddress1.Text = strAddress1.ToString

            ' The picture box stays visible only when the client name equals this exact value; any
            ' other name hides it.
            If ClientName <> "Agrimart" Then
                InvoiceReport.XrPictureBox1.Visible = False
            End If
            stepNo = 20

            Dim DiffAmount, InvoiceAmount, NetAmount, OtherDebits, OtherCredits As Double
            InvoiceAmount = Val(InvoiceDS.Tables(0).Rows(0).Item("InvoiceAmount"))
            NetAmount = Val(InvoiceDS.Tables(0).Rows(0).Item("NetAmount"))
            OtherDebits = Val(InvoiceDS.Tables(0).Rows(0).Item("OtherDebits"))
            OtherCredits = Val(InvoiceDS.Tables(0).Rows(0).Item("OtherCredits"))
            ' The difference is the GRN side minus the invoice side. With NetAmount 1000,
            ' OtherDebits 50, InvoiceAmount 980 and OtherCredits 20 it is 1000 + 50 - 980 - 20 =
            ' 50. Val reads the leading number of each field and gives 0 when there is none.
            DiffAmount = NetAmount + OtherDebits - InvoiceAmount - OtherCredits
            ' The invoice and GRN amounts are shown exactly as stored; only the difference is
            ' formatted with strPrecision.
            InvoiceReport.cellInvAmt.Text = InvoiceDS.Tables(0).Rows(0).Item("InvoiceAmount")
            InvoiceReport.cellGRNAmt.Text = InvoiceDS.Tables(0).Rows(0).Item("NetAmount")
            InvoiceReport.cellDiffAmt.Text = Format(DiffAmount, strPrecision)
            InvoiceReport.cellUser.Text = " " & InvoiceDS.Tables(0).Rows(0).Item("UserName")
            ' Credits and debits print only when positive, so a zero leaves the cell blank.
            If InvoiceDS.Tables(0).Rows(0).Item("OtherCredits") > 0 Then
              InvoiceReport.cellCredits.Text = InvoiceDS.Tables(0).Rows(0).Item("OtherCredits")
              Else
                InvoiceReport.cellCredits.Text = ""
            End If


            If InvoiceDS.Tables(0).Rows(0).Item("OtherDebits") > 0 Then
                InvoiceReport.CellDebits.Text = InvoiceDS.Tables(0).Rows(0).Item("OtherDebits")
            Else
                InvoiceReport.CellDebits.Text = ""
            End If
            stepNo = 21
            ' Dates arrive slash-separated and are reprinted with dashes, keeping the same part
            ' order. A non-empty value with fewer than three parts fails on the array index and is
            ' reported as this stage.
            If (InvoiceDS.Tables(0).Rows(0).Item("DueDate") <> "") Then
                Dim line() As String = InvoiceDS.Tables(0).Rows(0).Item("DueDate").Split("/")
                strDueDate = line(0) + "-" + line(1) + "-" + line(2)
                InvoiceReport.cellduedate.Text = " " & strDueDate
            End If

            InvoiceReport.CellTime.Text = " " & InvoiceDS.Tables(0).Rows(0).Item("GRNTime")
            stepNo = 22
            If InvoiceDS.Tables(0).Rows(0).Item("InvoiceDate") <> "" Then

                Dim lineinv() As String = (InvoiceDS.Tables(0).Rows(0).Item("InvoiceDate")).Split("/")
                InvDate = lineinv(0) + "-" + lineinv(1) + "-" + lineinv(2)
                ' The cell shows the supplier invoice number, a slash and the dashed date. It
                ' stays unset when InvoiceDate is empty.
                InvoiceReport.CellInvDate.Text = " " & InvoiceDS.Tables(0).Rows(0).Item("InvoiceNumber") & " / " & InvDate
            End If
            stepNo = 23

            ' The GRN date has no emptiness check, so it must always hold three slash-separated
            ' parts.
            GrnDate = InvoiceDS.Tables(0).Rows(0).Item("GRNDate").Split("/")
            Gdate = GrnDate(0) + "-" + GrnDate(1) + "-" + GrnDate(2)
            stepNo = 24


            ' For a cancelled record, the watermark appears only when the EnableWatermarkCancel
            ' option is 1 and the configured text is non-empty. The cancellation reason and the
            ' cancelling user print in every cancelled case.
            If InvoiceDS.Tables(0).Rows(0).Item("TransactionValidity") = 1 Then
                Dim watermarkCancel As String

                If Helper.GetOptionValue(ModuleId.Option, OptionId.EnableWatermarkCancel, storeid, Con, Nothing) = 1 Then
                    watermarkCancel = Helper.GetOptionValue(ModuleId.Option, OptionId.WaterMarkText, storeid, Con, Nothing)
                    If watermarkCancel <> "" Then
                        InvoiceReport.Watermark.Text = watermarkCancel.ToUpper()
                        InvoiceReport.Watermark.TextDirection = DirectionMode.ForwardDiagonal
                        InvoiceReport.Watermark.ShowBehind = True
                        InvoiceReport.Watermark.TextTransparency = 2
                        InvoiceReport.Watermark.ForeColor = System.Drawing.Color.Red
                    End If
                End If
                InvoiceReport.txtcancelledreason.Text = "Cancelled Reason :  " & InvoiceDS.Tables(0).Rows(0).Item("CancelledReason")
                InvoiceReport.txtcancelledreason.ForeColor = System.Drawing.Color.Red
                InvoiceReport.txtusercancelled.Text = "Cancelled By :  " & InvoiceDS.Tables(0).Rows(0).Item("UserCancelled")
            Else
                ' When the record is not cancelled, XrTable3 is disposed instead of being filled.
                InvoiceReport.XrTable3.Dispose()
            End If
            stepNo = 25


            ' Series and number are joined without a separator before the dashed date, so series S
            ' and number 12 print as 'S12 / ' followed by the date.
            InvoiceReport.cellGRNDate.Text = InvoiceDS.Tables(0).Rows(0).Item("GRNSeries") & InvoiceDS.Tables(0).Rows(0).Item("GRNNumber") & " / " & Gdate
            ' The discount cell shows 'percentage / amount' when either value is positive, and
            ' stays blank otherwise.
            If InvoiceDS.Tables(0).Rows(0).Item("DiscountPercentage") > 0 Or InvoiceDS.Tables(0).Rows(0).Item("DiscountAmount") > 0 Then
                InvoiceReport.cellDiscount.Text = InvoiceDS.Tables(0).Rows(0).Item("DiscountPercentage") & " / " & InvoiceDS.Tables(0).Rows(0).Item("DiscountAmount")
            Else
                InvoiceReport.cellDiscount.Text = ""
            End If
            stepNo = 26
            ' The PO date is read only when a PO number exists, so records without a PO never
            ' touch PODate.
            If InvoiceDS.Tables(0).Rows(0).Item("PONumber") <> "" Then
                PONumber = InvoiceDS.Tables(0).Rows(0).Item("PONumber")
                Dim po() As String = (InvoiceDS.Tables(0).Rows(0).Item("PODate")).Split("/")
                PODate = po(0) + "-" + po(1) + "-" + po(2)
                InvoiceReport.cellPodate.Text = " " & PONumber & "  /  " & PODate

            End If

            ' Remarks are added on a new line below the label's existing text rather than
            ' replacing it.
            InvoiceReport.LblRemarks.Text = InvoiceReport.LblRemarks.Text & (vbNewLine & InvoiceDS.Tables(0).Rows(0).Item("Remarks"))

            'adding products details with invoice details

            InvoiceReport.DataSource = ProductDS
            ' With ProductDS as the data source and 'Products' as the member, the detail band
            ' repeats once per product row. The bindings below fill its cells from each row.
            InvoiceReport.DataMember = "Products"
            stepNo = 27
            Dim TotalAmountinStoreCurrency As Double = 0.0
            ' The store-currency total is summed here from each row's AmountAftWithExchange rather
            ' than by the report. For example, 120.5 + 79.5 gives 200, printed with
            ' strPrecision4Text.
            For Each dr As DataRow In ProductDS.Tables(0).Rows
                TotalAmountinStoreCurrency = TotalAmountinStoreCurrency + dr.Item("AmountAftWithExchange")
            Next
            stepNo = 28

            InvoiceReport.CellPCode.DataBindings.Add("Text", ProductDS, "Products.ProductCode")
            InvoiceReport.CellPName.DataBindings.Add("Text", ProductDS, "Products.ProductName")
            InvoiceReport.CellBatch.DataBindings.Add("Text", ProductDS, "Products.BatchDescription")
            InvoiceReport.CellQty.DataBindings.Add("Text", ProductDS, "Products.StockReceived")
            InvoiceReport.CellOff.DataBindings.Add("Text", ProductDS, "Products.FreeQty")
            InvoiceReport.CellPPrice.DataBindings.Add("Text", ProductDS, "Products.PurchasePrice")

            InvoiceReport.CellMRP.DataBindings.Add("Text", ProductDS, "Products.MRP")

            InvoiceReport.CellAmt.DataBindings.Add("Text", ProductDS, "Products.Amount")
            InvoiceReport.CellRateWithExchange.DataBindings.Add("Text", ProductDS, "Products.PriceAftWithExchange")

            InvoiceReport.CellAmtwithExchange.DataBindings.Add("Text", ProductDS, "Products.AmountAftWithExchange")
            ' The item count, total quantity and gross amount come straight from the header row,
            ' not from the product rows.
            InvoiceReport.CellTotItems.Text = InvoiceDS.Tables(0).Rows(0).Item("TotalItems")
            InvoiceReport.cellTotQty.Text = InvoiceDS.Tables(0).Rows(0).Item("TotalQuantity")
            InvoiceReport.CellTotAmt.Text = InvoiceDS.Tables(0).Rows(0).Item("GrossAmount")
            InvoiceReport.CellTotAmtStore.Text = Format(TotalAmountinStoreCurrency, strPrecision4Text)
            stepNo = 29
            ' Initialize the Summary  
            Dim TotalSummary As XRSummary
            TotalSummary = New XRSummary
            ' Specify the summary function  
            TotalSummary.Func = SummaryFunc.Sum
            ' Specify the summary Running mode.  
            TotalSummary.Running = SummaryRunning.Group
            ' Specify the summary string format  
            TotalSummary.FormatString = strPrecision
            stepNo = 30

            Dim GGrnSeries As String = InvoiceDS.Tables(0).Rows(0).Item("GRNSeries")
            Dim GGrnNumber As Integer = InvoiceDS.Tables(0).Rows(0).Item("GRNNumber")
            ' The additional-cost lookup needs the GRN identity, not the requested transaction.
            ' Series and number come from the header, and the date parts are reversed, so parts
            ' p0/p1/p2 become p2-p1-p0 for gDate.
            Dim GrnDateParts() As String = (InvoiceDS.Tables(0).Rows(0).Item("GRNDate")).Split("/")
            Dim SGDate As String
            SGDate = GrnDateParts(2) + "-" + GrnDateParts(1) + "-" + GrnDateParts(0)
            ACDataset = New DataSet
            AdditionalCostParamTable = New Hashtable
            AdditionalCostParamTable.Add("gDate", SGDate)
            AdditionalCostParamTable.Add("gSeries", GGrnSeries)
            AdditionalCostParamTable.Add("gNumber", GGrnNumber)
            AdditionalCostParamTable.Add("SCode", Print_StoreCode)
            ' Helper.GetResult fills ACDataset from ssp_AdditionalCost4Print. The Amount column of
            ' its first table is summed below, and an empty table leaves the total at 0, printed
            ' with store precision.
            Helper.GetResult(Con, AdditionalCostParamTable, "ssp_AdditionalCost4Print", True, Nothing, ACDataset, Nothing, Nothing)

            TotalAdditionalCost = 0.0
            For Each drac As DataRow In ACDataset.Tables(0).Rows
                TotalAdditionalCost = TotalAdditionalCost + drac.Item("Amount")
            Next
            InvoiceReport.lblAddCost.Text = Format(TotalAdditionalCost, strPrecision4Text)
            stepNo = 31

            ' TaxTable groups product lines by tax description. TaxDesc is the primary key, so
            ' Rows.Find can locate an existing group by the product's PTax value.
            TaxTable = New DataTable("TaxTable")

            TaxTable.Columns.Add(New DataColumn("TaxDesc", System.Type.GetType("System.String")))
            TaxTable.Columns.Add(New DataColumn("TaxAmt", System.Type.GetType("System.Decimal")))
            TaxTable.Columns.Add(New DataColumn("GrossAmount", System.Type.GetType("System.Decimal")))
            TaxTable.Columns.Add(New DataColumn("TotalAmount", System.Type.GetType("System.Decimal")))
            col(0) = TaxTable.Columns("TaxDesc")
            TaxTable.PrimaryKey = col
            stepNo = 32
            ' Each group's TotalAmount is rounded with the transaction precision from
            ' GetPrecision4Trans. The printed cells then reformat it with strPrecision4Text.
            strPrecision4Trans = Helper.GetPrecision4Trans()

            ' Example: two products with PTax T, TotalTax 5 and 2.5, and Gross 100 and 50 produce
            ' one row T with TaxAmt 7.5, GrossAmount 150 and TotalAmount 157.5. A product with a
            ' new PTax starts a new row. Rows keep their first-seen order, which sets the print
            ' order below.
            For Each drProduct As DataRow In ProductDS.Tables(0).Rows
                rowFound = TaxTable.Rows.Find(drProduct.Item("PTax"))
                If Not rowFound Is Nothing Then
                    rowFound.Item(1) = Val(rowFound.Item(1)) + Val(drProduct.Item("TotalTax"))
                    rowFound.Item(2) = Val(rowFound.Item(2)) + Val(drProduct.Item("Gross"))
                    ' TotalAmount is recomputed from the accumulated columns each time, so it
                    ' always equals TaxAmt plus GrossAmount after rounding by strPrecision4Trans.
                    rowFound.Item(3) = Format(Val(rowFound.Item(1)) + Val(rowFound.Item(2)), strPrecision4Trans)
                Else
                    rowFound = TaxTable.NewRow()
                    rowFound.Item(0) = drProduct.Item("PTax")
                    rowFound.Item(1) = drProduct.Item("TotalTax")
                    rowFound.Item(2) = drProduct.Item("Gross")
                    rowFound.Item(3) = Format(Val(rowFound.Item(1)) + Val(rowFound.Item(2)), strPrecision4Trans)
                    TaxTable.Rows.Add(rowFound)
                End If
                ' AcceptChanges runs after each product, committing the row just added or updated.
                TaxTable.AcceptChanges()
            Next
            stepNo = 33
            FontName = "Tahoma"
            Dim FontSize As Integer = 8
            Dim TaxFont As New Font(FontName, FontSize, FontStyle.Regular)
            Dim i1 As Int32
            Dim LastTaxRow As Integer

            ' The first tax group fills the fixed cells of row 1. Each further group gets a new
            ' XRTableRow appended to TableTaxDetails, so an empty TaxTable leaves row 1 unfilled.
            LastTaxRow = TaxTable.Rows.Count - 1
            For i1 = 0 To LastTaxRow
                rowFound = TaxTable.Rows(i1)
                Select Case (i1 + 1)
                    Case 1
                        InvoiceReport.CellTaxRate1.Text = rowFound.Item("TaxDesc")
                        InvoiceReport.CellTaxAmt1.Text = Format(Val(rowFound.Item("TaxAmt")), strPrecision4Text)
                        InvoiceReport.CellTotal1.Text = Format(Val(rowFound.Item("TotalAmount")), strPrecision4Text)
                        InvoiceReport.CellPValue1.Text = Format(Val(rowFound.Item("GrossAmount")), strPrecision4Text)
                    Case Else
                        ' The new row holds description, gross, tax and total cells, whose widths
                        ' 208 + 267 + 158 + 134 add up to the row width of 767. Only the first
                        ' cell draws a left border, so neighbouring cells share a single dividing
                        ' line.
                        Dim newRow As New XRTableRow
                        newRow.Font = TaxFont
                        newRow.Height = 25
                        newRow.Width = 767

                        Dim newCell As New XRTableCell
                        newCell.Width = 208
                        newCell.Text = rowFound.Item("TaxDesc")
                        newCell.TextAlignment = TextAlignment.MiddleRight
                        newCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
                        newCell.BorderColor = System.Drawing.Color.Black
                        newCell.Font = TaxFont
                        newRow.Cells.Add(newCell)

                        newCell = New XRTableCell
                        newCell.Width = 267
                        newCell.Font = TaxFont
                        newCell.BorderColor = System.Drawing.Color.Black
                        newCell.Text = Format(Val(rowFound.Item("GrossAmount")), strPrecision4Text)
                        newCell.TextAlignment = TextAlignment.MiddleRight
                        newCell.Borders = BorderSide.Right Or BorderSide.Bottom
                        newRow.Cells.Add(newCell)

                        newCell = New XRTableCell
                        newCell.Width = 158
                        newCell.Font = TaxFont
                        newCell.BorderColor = System.Drawing.Color.Black
                        newCell.Text = Format(Val(rowFound.Item("TaxAmt")), strPrecision4Text)
                        newCell.Borders = BorderSide.Right Or BorderSide.Bottom
                        newCell.TextAlignment = TextAlignment.MiddleRight
                        newRow.Cells.Add(newCell)

                        newCell = New XRTableCell
                        newCell.Width = 134
                        newCell.Font = TaxFont
                        newCell.BorderColor = System.Drawing.Color.Black
                        newCell.TextAlignment = TextAlignment.MiddleRight
                        newCell.Text = Format(Val(rowFound.Item("TotalAmount")), strPrecision4Text)
                        newCell.Borders = BorderSide.Right Or BorderSide.Bottom
                        newRow.Cells.Add(newCell)
                        InvoiceReport.TableTaxDetails.Rows.Add(newRow)
                End Select

            Next
            stepNo = 34
            Dim newRow2_1 As New XRTableRow
            ' For TransID 4 the title becomes PURCHASE RETURN, and five borderless single-cell
            ' rows with signature and date prompts are appended after the tax groups. newRow2_1 is
            ' created for every transaction but is filled and added only here.
            If InvoiceDS.Tables(0).Rows(0).Item("TransID") = 4 Then
                InvoiceReport.XrLabel2.Text = "PURCHASE RETURN"

                newRow2_1.Font = TaxFont
                newRow2_1.Height = 25
                newRow2_1.Width = 767
                Dim newCell2_1_1 As New XRTableCell
                newCell2_1_1.Width = 208
                newCell2_1_1.ForeColor = System.Drawing.Color.Black
                newCell2_1_1.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Bold)
                newCell2_1_1.Text = "Prepared by            :                                                                                                Authorized by         : "
                newCell2_1_1.TextAlignment = TextAlignment.MiddleLeft
                newCell2_1_1.Borders = BorderSide.None
                newRow2_1.Cells.Add(newCell2_1_1)
                InvoiceReport.TableTaxDetails.Rows.Add(newRow2_1)

                Dim newRow2_2 As New XRTableRow
                newRow2_2.Font = TaxFont
                newRow2_2.Height = 25
                newRow2_2.Width = 767
                Dim newCell2_2_1 As New XRTableCell
                newCell2_2_1.Width = 208
                newCell2_2_1.ForeColor = System.Drawing.Color.Black
                newCell2_2_1.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Bold)
                newCell2_2_1.Text = "Date                       :                                                                                                Date                        : "

                newCell2_2_1.TextAlignment = TextAlignment.MiddleLeft
                newCell2_2_1.Borders = BorderSide.None
                newRow2_2.Cells.Add(newCell2_2_1)
                InvoiceReport.TableTaxDetails.Rows.Add(newRow2_2)


                Dim newRow2_3 As New XRTableRow
                newRow2_3.Font = TaxFont
                newRow2_3.Height = 25
                newRow2_3.Width = 767
                Dim newCell2_3_1 As New XRTableCell
                newCell2_3_1.Width = 208
                newCell2_3_1.ForeColor = System.Drawing.Color.Black
                newCell2_3_1.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Bold)
                newCell2_3_1.Text = "Received by            : "

                newCell2_3_1.TextAlignment = TextAlignment.MiddleLeft
                newCell2_3_1.Borders = BorderSide.None
                newRow2_3.Cells.Add(newCell2_3_1)
                InvoiceReport.TableTaxDetails.Rows.Add(newRow2_3)

                Dim newRow2_4 As New XRTableRow
                newRow2_4.Font = TaxFont
                newRow2_4.Height = 25
                newRow2_4.Width = 767
                Dim newCell2_4_1 As New XRTableCell
                newCell2_4_1.Width = 208
                newCell2_4_1.ForeColor = System.Drawing.Color.Black
                newCell2_4_1.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Bold)
                newCell2_4_1.Text = "Date                       : "
                newCell2_4_1.TextAlignment = TextAlignment.MiddleLeft
                newCell2_4_1.Borders = BorderSide.None
                newRow2_4.Cells.Add(newCell2_4_1)
                InvoiceReport.TableTaxDetails.Rows.Add(newRow2_4)


                Dim newRow2_5 As New XRTableRow
                newRow2_5.Font = TaxFont
                ' This closing row is 50 high, twice the 25 of the other appended rows.
                newRow2_5.Height = 50
                newRow2_5.Width = 767
                Dim newCell2_5_1 As New XRTableCell
                newCell2_5_1.Width = 208
                newCell2_5_1.ForeColor = System.Drawing.Color.Black
                newCell2_5_1.Text = "(Goods Received In Good Condition)"

                newCell2_5_1.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Bold)
                newCell2_5_1.TextAlignment = TextAlignment.MiddleLeft
                newCell2_5_1.Borders = BorderSide.None
                newRow2_5.Cells.Add(newCell2_5_1)
                InvoiceReport.TableTaxDetails.Rows.Add(newRow2_5)
            End If
            stepNo = 36
            ' By the time the caller uses the report, the Finally block has closed the connection.
            ' Everything the report shows must therefore already be in ProductDS or set on its
            ' controls.
            Return InvoiceReport
        Catch exc As Exception
            ' The wrapper carries only the stage number and the original message text.
            Throw New ApplicationException("Error At : " & CStr(stepNo) & "     Error : " & exc.Message)
        Finally
            ' Con is Nothing only if GetConnection failed before any call assigned it. Closing an
            ' already closed DbConnection does nothing, so a failure at any later stage still
            ' closes cleanly.
            If Not Me.Con Is Nothing Then
                Con.Close()
            End If
        End Try
    End Function

    Property FilePath() As String Implements Interfaces.IInvoicePrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Property ImagePath() As String Implements Interfaces.IInvoicePrint.ImagePath
		Get
			Return Print_ImagePath
		End Get
		Set(ByVal Value As String)
			Print_ImagePath = Value
		End Set
	End Property
	''' <summary>
	''' Read by CreatePrint to choose the temporary-copy queries for both the header and the detail.
	''' </summary>
	Property isTempGRN() As Boolean Implements Interfaces.IInvoicePrint.isTempGRN
		Get
			Return Print_isTempGrn
		End Get
		Set(ByVal Value As Boolean)
			Print_isTempGrn = Value
		End Set
	End Property

    Property Mode() As String Implements Interfaces.IInvoicePrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' Feeds the option lookups, the store filter, the store-details query and the SCode entry of
    ''' both parameter tables.
    ''' </summary>
    Property StoreCode() As Integer Implements Interfaces.IInvoicePrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Property TerminalNumber() As Integer Implements Interfaces.IInvoicePrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Passed as a Date under gDate to the copy helpers. The additional-cost query instead gets a
    ''' text date built from the GRN header.
    ''' </summary>
    Property TransactionDate() As System.DateTime Implements Interfaces.IInvoicePrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As System.DateTime)
            Print_TransactionDate = Value
        End Set
    End Property

    Property TransactionNumber() As Integer Implements Interfaces.IInvoicePrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    Property TransactionSeries() As String Implements Interfaces.IInvoicePrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Property [Type]() As String Implements Interfaces.IInvoicePrint.[Type]
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property
End Class

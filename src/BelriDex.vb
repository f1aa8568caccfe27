' Builds a printable bill report for one transaction, keyed by store code, date, series and
' number, all set through the properties before CreatePrint is called. CreatePrint opens one
' connection and fetches XML for the bill header, bill lines, store and customer, using blank
' placeholders where no store or customer applies. It fills an RPrint4EvriRel report's labels and
' binds the bill lines to it, then reads the tax breakup and payment mode over the same
' connection. A running step marker is added to any error message, and the connection is closed
' whether or not the build succeeds.
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4BillPrint
Imports Fennoren.Shopaid.Data4Sql
Imports System.Data.Common
Public Class BelriDex
    Implements IBillPrint


    ''' <summary>
    ''' Backing fields for the IBillPrint properties; CreatePrint reads store code, date, series and
    ''' number from these fields when it builds its query parameters.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String

    ''' <summary>
    ''' Kept as instance fields so the Finally block in CreatePrint can release whatever the try
    ''' body opened; each call overwrites them.
    ''' </summary>
    Private Con As DbConnection
    Private Cmd As DbCommand
    Private rdr As DbDataReader
    ''' <summary>
    ''' Rebuilt on every CreatePrint call; its keys BDate, BSeries, BNumber and SCode serve as the
    ''' header and detail helper inputs and as the tax procedure's parameter names.
    ''' </summary>
    Private ParamTable As Hashtable


    ''' <summary>
    ''' Returns the filled report object; any failure comes back as an ApplicationException whose
    ''' message ends with the last step marker reached.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IBillPrint.CreatePrint
        Dim xnBill, xnStore, xnCustomer As Xml.XmlNode
        Dim xstrBillDtl As String
        Dim xdCust As Xml.XmlDocument
        Dim xdStore As Xml.XmlDocument = Nothing
        Dim xstrDetails As String
        Dim xdBill As Xml.XmlDocument
        Dim xstrHeader As String
        ' Set before each stage so the catch block can tell which stage failed, e.g. a missing
        ' store attribute on a label fails with marker 6.
        Dim stepMarker As UShort
        Dim xdBillDtl As Xml.XmlDocument
        Dim sb As Text.StringBuilder = Nothing
        Dim lineDiscounts As Double = 0.0
        Dim grossAmount As Double = 0.0
        Try
            ParamTable = New Hashtable
            stepMarker = 1
            Con = Helper.GetConnection()
            If Con.State <> ConnectionState.Open Then Con.Open()

            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)

            ' Both calls take the same parameter table and return XML text on success or an error
            ' string otherwise.
            xstrHeader = BillPrintHelper.GetBillCopyHeader4Print(Me.Con, ParamTable, 2)
            xstrBillDtl = BillPrintHelper.GetBillCopyDetail4Print(Me.Con, ParamTable, 2)


            stepMarker = 2
            ' Success is detected only by the root tag appearing in the returned text; any other
            ' text is treated as an error message and thrown with the procedure name appended.
            If xstrHeader.Contains("<BillInfo>") Then
                xdBill = New Xml.XmlDocument
                xdBill.LoadXml(xstrHeader)
            Else
                Throw New ApplicationException(xstrHeader & " - ssp_BillCopyHeader4Print")
            End If

            If xstrBillDtl.Contains("<BillInfo>") Then
                xdBillDtl = New Xml.XmlDocument
                xdBillDtl.LoadXml(xstrBillDtl)
            Else
                Throw New ApplicationException(xstrBillDtl & " - ssp_BillCopyDetail4Print")
            End If

            stepMarker = 3
            ' Store details are fetched only for a non-zero store code; store code 0 prints blank
            ' store fields.
            If Me.StoreCode <> 0 Then
                xstrDetails = BillPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(Me.StoreCode))
                If xstrDetails.Contains("<StoreDetails>") Then
                    xdStore = New Xml.XmlDocument
                    xdStore.LoadXml(xstrDetails)
                Else
                    Throw New ApplicationException(xstrDetails & " - ssp_GetStoreDetails4PrintOut")
                End If
            Else
                ' The placeholder lists every store attribute read later with an empty value, so
                ' the label assignments below find each attribute and print blanks instead of
                ' failing.
                xdStore = New Xml.XmlDocument
                xdStore.LoadXml("<StoreDetails><Store StoreBrandName='' Address1='' Address2='' Address3='' CityName='' Pincode='' LandLine='' Fax='' Email='' TINNumber='' CSTNumber=''/></StoreDetails>")
            End If

            stepMarker = 4
            xnStore = xdStore.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            xnBill = xdBill.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            Dim customerCode As String = xnBill.Attributes("CustomerCode").Value

            ' An empty or "0" customer code takes the placeholder path, so walk-in bills print
            ' blank customer fields.
            If customerCode <> "" And customerCode <> "0" And customerCode IsNot Nothing Then
                xstrDetails = BillPrintHelper.GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", customerCode)
                If xstrDetails.Contains("<CustomerDetails>") Then
                    xdCust = New Xml.XmlDocument
                    xdCust.LoadXml(xstrDetails)
                Else
                    Throw New ApplicationException(xstrDetails & " - ssp_GetCustomerDetails4PrintOut")
                End If

                xnCustomer = xdCust.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")
            Else
                ' Like the store placeholder, this carries every customer attribute the report
                ' reads, each empty.
                xstrDetails = "<CustomerDetails><Customer CustomerNameCode='' CustomerCode='' CustomerName='' GenderName='' CustomerGroupName='' AlternateCode='' CAAddress1='' CAAddress2='' CAAddress3='' CAPinCode='' CAAreaName='' CACityName='' CAStateName='' CountryName='' CALandLine='' CAMobile='' CAFax='' CAEmail='' CARemarks='' DLNumber='' DLNumber2='' CSTNumber='' TINNumber='' BankName='' TransportName='' DocByName='' AgentName='' BAAddress1='' BAAddress2='' BAAddress3='' BAPinCode='' BACity='' BAMobile='' DAAddressOption='' DAAddress1='' DAAddress2='' DAAddress3='' DACity='' DAPinCode='' DALandLine='' DAMobile='' CreditDays='' PaymentTerms='' ClosingBalance='' CACity='' BACityName='' DACityName=''/></CustomerDetails>"
                xdCust = New Xml.XmlDocument
                xdCust.LoadXml(xstrDetails)
            End If


            stepMarker = 5
            xnCustomer = xdCust.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")
            ' The bill detail XML is read again into a DataSet; the code then uses a table named
            ' Product, so the detail XML must hold Product elements with the columns bound below.
            Dim billDtlReader As New IO.StringReader(xstrBillDtl)
            Dim xds As New DataSet("Product")

            xds.ReadXml(billDtlReader)

            Dim xrpt As New RPrint4EvriRel
            stepMarker = 6
            ' The logo URL is built from the client name read over the open connection.
            xrpt.pbxClientLogo.ImageUrl = "/shopaid/logo/" & Setup.GetClientName(Me.Con) & "/BillLogo.jpg"

            xrpt.lblTinNo.Text = xnStore.Attributes("TINNumber").Value
            xrpt.lblCstNo.Text = xnStore.Attributes("CSTNumber").Value
            xrpt.lblStrPhoneNo.Text = xnStore.Attributes("LandLine").Value
            xrpt.lblStrFax.Text = xnStore.Attributes("Fax").Value
            xrpt.lblstrEmail.Text = xnStore.Attributes("Email").Value
            xrpt.lblStrBrandName.Text = xnStore.Attributes("StoreBrandName").Value
            stepMarker = 7
            sb = New Text.StringBuilder
            ' Each non-empty address part is followed by a comma, so Address1 "12 Main St" and
            ' Address2 "Block B" give "12 Main St,Block B,".
            If xnStore.Attributes("Address1").Value <> "" Then
                sb.Append(xnStore.Attributes("Address1").Value & ",")
            End If
            If xnStore.Attributes("Address2").Value <> "" Then
                sb.Append(xnStore.Attributes("Address2").Value & ",")
            End If

            xrpt.lblStrAdd1.Text = sb.ToString

            sb = New Text.StringBuilder
            stepMarker = 8
            If xnStore.Attributes("Address3").Value <> "" Then
                sb.Append(xnStore.Attributes("Address3").Value & ",")
            End If

            ' City and pincode are joined as "City - Pincode." only when both are present;
            ' otherwise the city alone is shown, which may be empty.
            If xnStore.Attributes("CityName").Value <> "" And xnStore.Attributes("Pincode").Value <> "" Then
                sb.Append(xnStore.Attributes("CityName").Value & " - " & xnStore.Attributes("Pincode").Value & ".")
            Else
                sb.Append(xnStore.Attributes("CityName").Value)
            End If
            stepMarker = 9
            xrpt.lblStrAdd2.Text = sb.ToString


            sb = New Text.StringBuilder
            If xnCustomer.Attributes("CAAddress1").Value <> "" Then
                sb.Append(xnCustomer.Attributes("CAAddress1").Value & ",")
            End If
            If xnCustomer.Attributes("CAAddress2").Value <> "" Then
                sb.Append(xnCustomer.Attributes("CAAddress2").Value & ",")
            End If
            stepMarker = 10
            xrpt.lblCusAdd1.Text = sb.ToString

            sb = New Text.StringBuilder
            ' Same city and pincode rule as the store address, but without the trailing period.
            If xnCustomer.Attributes("CACityName").Value <> "" And xnCustomer.Attributes("CAPinCode").Value <> "" Then
                sb.Append(xnCustomer.Attributes("CACityName").Value & " - " & xnCustomer.Attributes("CAPinCode").Value)
            Else
                sb.Append(xnCustomer.Attributes("CACityName").Value)
            End If

            xrpt.lblCusAdd3.Text = sb.ToString
            sb = New Text.StringBuilder

            stepMarker = 11
            xrpt.lblCusName.Text = xnCustomer.Attributes("CustomerName").Value
            xrpt.lblCusAdd2.Text = xnCustomer.Attributes("CAAddress3").Value
            xrpt.cellCusCSTNo.Text = xnCustomer.Attributes("CSTNumber").Value
            xrpt.cellCusTinNo.Text = xnCustomer.Attributes("TINNumber").Value

            xrpt.lblDelAdd1.Text = xnCustomer.Attributes("DAAddress1").Value
            xrpt.lblDelAdd2.Text = xnCustomer.Attributes("DAAddress2").Value
            xrpt.lblDelAdd3.Text = xnCustomer.Attributes("DAAddress3").Value

            stepMarker = 12
            ' The delivery city line reuses the builder created after the customer city line, so
            ' it starts empty.
            If xnCustomer.Attributes("DACityName").Value <> "" And xnCustomer.Attributes("DAPinCode").Value <> "" Then
                sb.Append(xnCustomer.Attributes("DACityName").Value & " - " & xnCustomer.Attributes("DAPinCode").Value)
            Else
                sb.Append(xnCustomer.Attributes("DACityName").Value)
            End If

            xrpt.lblDelAdd4.Text = sb.ToString
            sb = New Text.StringBuilder
            stepMarker = 13
            ' Series and number are joined directly, e.g. series "WS" and number 45 print as
            ' "WS45".
            xrpt.lblInvoiceNo.Text = Me.Print_TransactionSeries & Me.Print_TransactionNumber
            xrpt.lblInvDate.Text = xnBill.Attributes("BillDate").Value
            xrpt.lblPoNo.Text = ""
            xrpt.lblPoDate.Text = ""
            xrpt.lblTransport.Text = ""
            xrpt.lblLrNo.Text = ""
            xrpt.lblLrDate.Text = ""

            ' Line discounts and gross amounts are summed before the padding rows are added below,
            ' so blank rows never reach these conversions.
            For Each xrDr As DataRow In xds.Tables("Product").Rows
                lineDiscounts += CType(xrDr("PdiscountAmt"), Double)
            Next

            For Each xrDr As DataRow In xds.Tables("Product").Rows
                grossAmount += CType(xrDr("GrossWithoutBDiscount"), Double)
            Next

            stepMarker = 14
            ' The amount in words is built from the raw BillAmount text, while the total uses Val,
            ' which turns an empty attribute into 0.
            xrpt.lblAmtInWords.Text = Helper.AmountInWords(xnBill.Attributes("BillAmount").Value)
            xrpt.lblTottAmt.Text = Format(Val(xnBill.Attributes("BillAmount").Value), "FIXED")
            xrpt.cellInvVal.Text = Format(grossAmount, "FIXED")
            ' Total discount shows only the bill-level part: with DiscountAmount 150 and line
            ' discounts 30 and 20, the cell shows 100.00.
            xrpt.cellTotDisc.Text = Format(Val(xnBill.Attributes("DiscountAmount").Value) - lineDiscounts, "FIXED")
            xrpt.lblFootStrName.Text = "For " & xnStore.Attributes("StoreBrandName").Value
            xrpt.lblQty.Text = xnBill.Attributes("TotalQuantity").Value
            xrpt.cellVatCst.Text = Format(xnBill.Attributes("TotalVAT").Value, "FIXED")
            xrpt.cellROD.Text = xnBill.Attributes("ROD").Value

            stepMarker = 15
            For Each xrDr As DataRow In xds.Tables("Product").Rows
                xrDr.BeginEdit()
                ' Alternate product codes are cut to their first 15 characters; shorter values are
                ' kept unchanged.
                xrDr("AlternateProductCodes") = Left(CType(xrDr("AlternateProductCodes"), String), 15)
                xrDr.EndEdit()
                xrDr.AcceptChanges()
            Next

            xds.Tables("Product").AcceptChanges()
            xds.AcceptChanges()
            ' Blank rows pad the table to at least 20 rows, so a bill with 7 products gets 13
            ' empty rows; a bill with 20 or more rows is left as is.
            While xds.Tables("Product").Rows.Count < 20
                xds.Tables("Product").Rows.Add(xds.Tables("Product").NewRow)
            End While

            ' The report's detail band repeats once per Product row, and each cell binding below
            ' names a Product column.
            xrpt.DataSource = xds
            xrpt.DataMember = "Product"

            xrpt.cellSno.DataBindings.Add("Text", xds, "Product.SNo")

            xrpt.cellAltProdCode.DataBindings.Add("Text", xds, "Product.EANCode")
            xrpt.cellQty.DataBindings.Add("Text", xds, "Product.Quantity")
            xrpt.cellDesc.DataBindings.Add("Text", xds, "Product.ProductName")

            stepMarker = 16
            xrpt.cellMRP.DataBindings.Add("Text", xds, "Product.MRP")

            stepMarker = 17
            xrpt.cellAmt.DataBindings.Add("Text", xds, "Product.GrossWithoutBDiscount")


            'For tax details
            stepMarker = 18
            Cmd = Helper.GetCommand()
            Cmd.Connection = Me.Con
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "ssp_GetTaxBreakup4WSBillPrint"
            stepMarker = 19
            ' The same four keys used for the bill XML become the procedure's parameters, with the
            ' key text as the parameter name.
            For Each key In ParamTable.Keys
                Cmd.Parameters.Add(Factory.CreateParameter(Me.Con, CType(key, String), ParamTable(key)))
            Next
            stepMarker = 20
            rdr = Cmd.ExecuteReader
            ' Tax columns are filled from index 1, so column 0 keeps its own content.
            Dim taxCellCnt As Integer = 1

            If rdr.HasRows Then
                ' At most three tax rows are shown, in columns 1 to 3; each row fills the
                ' description, gross and tax cells of one column.
                While rdr.Read And taxCellCnt < 4
                    stepMarker = 9999
                    xrpt.tblTaxDetails.Rows(0).Cells(taxCellCnt).Text = CStr(rdr("Description"))
                    stepMarker = 5675
                    xrpt.tblTaxDetails.Rows(1).Cells(taxCellCnt).Text = Format(rdr("GrossAmount"), "FIXED")
                    xrpt.tblTaxDetails.Rows(2).Cells(taxCellCnt).Text = Format(rdr("TaxAmount"), "FIXED")

                    taxCellCnt = taxCellCnt + 1
                End While

            End If
            stepMarker = 21

            ' The reader is closed before the next command runs, since a connection with an open
            ' reader cannot run another command in ADO.NET unless the provider allows it.
            rdr.Close()

            stepMarker = 22
            ' A fresh command is created for a plain text query, so the stored procedure settings
            ' and parameters of the previous command do not carry over.
            Cmd = Me.Con.CreateCommand
            Cmd.CommandText = "SELECT dbo.GetBillPaymentMode(@BillDate,@BillSeries,@BillNumber,@StoreCode)"
            stepMarker = 23
            Cmd.Parameters.Add(Factory.CreateParameter(Me.Con, "BillDate", Print_TransactionDate))
            Cmd.Parameters.Add(Factory.CreateParameter(Me.Con, "BillSeries", Me.Print_TransactionSeries))
            Cmd.Parameters.Add(Factory.CreateParameter(Me.Con, "StoreCode", Me.Print_StoreCode))
            Cmd.Parameters.Add(Factory.CreateParameter(Me.Con, "BillNumber", Me.Print_TransactionNumber))
            Dim paymentMode As String
            stepMarker = 24
            paymentMode = Cmd.ExecuteScalar.ToString
            ' Payment modes arrive comma separated and print slash separated, e.g. "Cash,Card"
            ' becomes "Cash/Card".
            paymentMode = paymentMode.Replace(",", "/")
            stepMarker = 25
            xrpt.lblPaymentMode.Text = paymentMode


            Return xrpt
        Catch ex As Exception
            ' Only the message and step marker are kept, e.g. "Object reference not set to an
            ' instance of an object. ErrChk : 14".
            Throw New ApplicationException(ex.Message & " ErrChk : " & stepMarker)
        Finally
            ' Runs on success and on failure; closing an already closed reader does no harm, and
            ' the connection is closed here after the report has been returned.
            If rdr IsNot Nothing Then rdr.Close()
            If Con IsNot Nothing Then Me.Con.Close()
            If Cmd IsNot Nothing Then Cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' A store code of 0 makes CreatePrint skip the store lookup and print blank store details.
    ''' </summary>
    Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set

    End Property

    Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set

    End Property

    ''' <summary>
    ''' Passed to the queries as BDate and BillDate.
    ''' </summary>
    Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set

    End Property

    ''' <summary>
    ''' Passed as BNumber and BillNumber, and printed after the series as the invoice number.
    ''' </summary>
    Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set

    End Property

    ''' <summary>
    ''' Passed as BSeries and BillSeries, and printed ahead of the number in the invoice number.
    ''' </summary>
    Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set

    End Property

    Property Type() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set

    End Property

    Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set

    End Property

    Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set

    End Property
End Class

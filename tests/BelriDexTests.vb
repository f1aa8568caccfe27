''' <summary>Prints the bills of data.sql through IBillPrint, as the host does, from the real database.</summary>
Public Class BelriDexTests

    Private Shared Function Print(number As Integer) As RPrint4EvriRel
        Dim bill As IBillPrint = New BelriDex()
        bill.StoreCode = 1
        bill.TransactionDate = #12/1/2026#
        bill.TransactionSeries = "A"
        bill.TransactionNumber = number
        Return CType(bill.CreatePrint(), RPrint4EvriRel)
    End Function

    Private Shared Function PrintError(number As Integer) As String
        Return Assert.Throws(Of ApplicationException)(Function() Print(number)).Message
    End Function

    Private Shared Function TaxCells(report As RPrint4EvriRel, row As Integer) As String()
        Return report.tblTaxDetails.Rows(row).Cells.Select(Function(cell) cell.Text).ToArray()
    End Function

    <Fact>
    Public Sub PrintsABillWithItsCustomerStoreProductsTotalsAndTaxes()
        Dim report = Print(1001)
        Assert.Equal("A1001", report.lblInvoiceNo.Text)
        Assert.Equal("01/12/2026", report.lblInvDate.Text)
        Assert.Equal("Asha Rao", report.lblCusName.Text)
        Assert.Equal("4 Lake Rd,Flat 2,", report.lblCusAdd1.Text)
        Assert.Equal("Mumbai - 400001", report.lblCusAdd3.Text)
        Assert.Equal("Mumbai - 400050", report.lblDelAdd4.Text)
        Assert.Equal("12 Main St,", report.lblStrAdd1.Text)
        Assert.Equal("Camp,Pune - 411001.", report.lblStrAdd2.Text)
        Assert.Equal("/shopaid/logo/Evri/BillLogo.jpg", report.pbxClientLogo.ImageUrl)

        Dim products = CType(report.DataSource, DataSet).Tables(report.DataMember)
        Assert.Equal(20, products.Rows.Count)
        Assert.Equal("Product.ProductName", report.cellDesc.DataBindings(0).DataMember)
        Assert.Equal("Trousers", products.Rows(1)("ProductName"))
        Assert.Equal("ALT-SHIRT-00000", products.Rows(0)("AlternateProductCodes"))
        Assert.Equal(DBNull.Value, products.Rows(19)("ProductName"))

        Assert.Equal("1300.00", report.cellInvVal.Text)
        Assert.Equal("50.00", report.cellTotDisc.Text)
        Assert.Equal("65.50", report.cellVatCst.Text)
        Assert.Equal("1215.50", report.lblTottAmt.Text)
        Assert.Equal("Rupees One Thousand Two Hundred Fifteen and Fifty Paise Only", report.lblAmtInWords.Text)
        Assert.Equal({"Description", "VAT 12.5%", "VAT 4%", ""}, TaxCells(report, 0))
        Assert.Equal({"Gross", "268.00", "800.00", ""}, TaxCells(report, 1))
        Assert.Equal({"Tax", "33.50", "32.00", ""}, TaxCells(report, 2))
        Assert.Equal("Cash/Card", report.lblPaymentMode.Text)
    End Sub

    <Fact>
    Public Sub ABillWithoutACustomerPrintsBlankCustomerFields()
        Dim report = Print(1002)
        Assert.Equal("", report.lblCusName.Text)
        Assert.Equal("", report.lblCusAdd1.Text)
        Assert.Equal("", report.lblCusAdd3.Text)
        Assert.Equal("", report.lblDelAdd4.Text)
        Assert.Equal("A1002", report.lblInvoiceNo.Text)
        Assert.Equal("105.00", report.lblTottAmt.Text)
        Assert.Equal("Cash", report.lblPaymentMode.Text)
    End Sub

    <Fact>
    Public Sub OnlyTheFirstThreeTaxRowsPrint()
        Assert.Equal({"Description", "CST 2%", "VAT 12.5%", "VAT 4%"}, TaxCells(Print(1002), 0))
    End Sub

    <Fact>
    Public Sub AnUnknownBillNamesTheHeaderProcedure()
        Dim message = PrintError(9999)
        Assert.Contains("ssp_BillCopyHeader4Print", message)
        Assert.Contains("ErrChk : 2", message)
    End Sub

    <Fact>
    Public Sub ABillWithoutLinesCarriesTheDetailProcedureReply()
        Assert.Equal("<BillInfo/> - ssp_BillCopyDetail4Print ErrChk : 2", PrintError(1003))
    End Sub

    <Fact>
    Public Sub AFailingCallReturnsTheErrorMessage()
        Assert.Contains("does not exist", BillPrintHelper.GetResult4StoredProcedure("ssp_Missing", "1"))
    End Sub

    <Fact>
    Public Sub AmountInWordsGroupsInLakhsAndCrores()
        Assert.Equal("Rupees Two Crore Three Lakh Forty Five Thousand Six Only", Helper.AmountInWords("20345006"))
        Assert.Equal("Rupees Zero and Five Paise Only", Helper.AmountInWords("0.05"))
    End Sub

End Class

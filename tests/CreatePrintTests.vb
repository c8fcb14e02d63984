Public Class CreatePrintTests
    Private Shared ReadOnly BillDate As New Date(2026, 3, 14, 10, 30, 0)

    ''' <summary>The issuing store 9101 and the receiving store 9102, with a bill ISR01/45 of three lines from one to the other.</summary>
    Private Shared Sub InsertInvoice()
        ResetStores(9101, 9102)
        Insert("Store", "StoreCode", 9101, "StoreBrandName", "Mirevio Chennai", "Address1", "12 Mount Road", "Address2", "Anna Salai", _
               "Address3", "Teynampet", "Pincode", "600018", "CityName", "Chennai", "OutletOwnership", 0)
        Insert("Store", "StoreCode", 9102, "StoreBrandName", "Mirevio Madurai", "Address1", "4 Main Bazaar", "Address3", "Fort", _
               "CityName", "Madurai", "LandLine", "0452-2345678", "TINNumber", "33123456789", "CSTNumber", "987654")
        Insert("ISBill", "SCode", 9101, "BillDate", BillDate.Date, "BSeries", "ISR01", "BNumber", 45, "BillTime", BillDate.TimeOfDay, _
               "CustomerCode", 9102, "HAbatement", 60, "HCenvat", 8, "HEduCESS", 2, "HShEducess", 1, _
               "DiscountPercentage", 5, "DiscountAmount", 60, "TtlTNGSTAmount", 35.2D, "TaxDescription", "4%")
        InsertLine(9101, BillDate.Date, "ISR01", 45, 1, "6109", "T-Shirts", 10, 500, 300, 24, 0.48D, 0.24D, 24.72D)
        InsertLine(9101, BillDate.Date, "ISR01", 45, 2, "6105", "Shirts", 5, 400, 240, 19.2D, 0.38D, 0.19D, 19.77D)
        InsertLine(9101, BillDate.Date, "ISR01", 45, 3, "6203", "Trousers", 3, 300, 180.5D, 14.44D, 0.29D, 0.14D, 14.87D)
    End Sub

    <Fact>
    Public Sub PrintsTheBillFromTheDatabase()
        InsertInvoice()

        Dim report As RISHeaderPrint4MirevioNew = PrintBill(9101, BillDate, "ISR01", 45, "ORIGINAL")

        Assert.Equal({"6109", "T-Shirts", "10", "500.00", "300.00", "24.00", "0.48", "0.24", "24.72"}, report.XrTableRow16.Cells.Select(Function(c) c.Text))
        Assert.Equal({"6203", "Trousers", "3", "300.00", "180.50", "14.44", "0.29", "0.14", "14.87"}, report.XrTableRow18.Cells.Select(Function(c) c.Text))
        Assert.Equal("", report.CellTotal3.Text)
        Assert.Equal({"18", "1200.00", "720.5", "57.64", "1.15", "0.57", "59.36"}, report.XrTableRow26.Cells.Skip(2).Select(Function(c) c.Text))
        Assert.Equal({"1200.00", "60.00", "1140.00", "59.36", "1199.36", "35.20", "1234.56", "1235", "0.44"}, _
                     {report.lblMRP.Text, report.lblDiscountAmt.Text, report.lblSubTotal1.Text, report.lblExcessDuty.Text, report.lblSubTotal2.Text, _
                      report.lblTNCSTAmt.Text, report.lblTotalAmt.Text, report.lblNetAmt.Text, report.lblRoundOffAmt.Text})
        Assert.Equal("Disc ( 5%)", report.lbllessdiscount.Text)
        Assert.Equal("TNVAT/CST (4%)", report.lblTNVat.Text)
        Assert.Equal("Rupees One Thousand Two Hundred Thirty Five Only", report.lblAmtInWords.Text)
        Assert.Equal("TOTAL NO.OF PCS = 18", report.CelltotalPcs.Text)
        Assert.Equal("IS/R01/45", report.CellSeries.Text)
        Assert.Equal("INVOICE", report.CellSR.Text)
        Assert.Equal("14/03/2026", report.CellDate.Text)
        Assert.Equal("    14-Mar-2026             10:30", report.CelldateAndtime1.Text)
        Assert.Equal("Mirevio Chennai", report.CurrentStoreBrand.Text)
        Assert.Equal("12 Mount Road," & vbCrLf & "Anna Salai," & vbCrLf & "Teynampet - 600018,Chennai" & vbCrLf, report.lblCurrentCustomer.Text)
        Assert.Equal("4 Main Bazaar," & vbCrLf & "Fort." & vbCrLf & "Madurai." & vbCrLf, report.lblCustomerAddress.Text)
        Assert.Equal("Phone    : 0452-2345678", report.lblPhoneNumber.Text)
        Assert.Equal("ORIGINAL", report.CellMode.Text)
    End Sub

    <Fact>
    Public Sub EachPrintGivesItsConnectionBack()
        InsertInvoice()

        For n As Integer = 1 To 101
            PrintBill(9101, BillDate, "ISR01", 45, "ORIGINAL")
        Next
    End Sub
End Class

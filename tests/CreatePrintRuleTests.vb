''' <summary>The rules that CreatePrint rests on, each through IISPrint with its own stores and bill.</summary>
Public Class CreatePrintRuleTests
    Private Shared ReadOnly BillDate As New Date(2026, 4, 1)
    Private Shared ReadOnly Designed As New RISHeaderPrint4MirevioNew

    ''' <summary>Plain stores with these codes, after what an earlier run left of them is removed.</summary>
    Private Shared Sub InsertStores(ByVal ParamArray codes() As Integer)
        ResetStores(codes)
        For Each code As Integer In codes
            Insert("Store", "StoreCode", code, "StoreBrandName", "Store " & code, "CityName", "Salem")
        Next
    End Sub

    ''' <summary>Bill series/1 from one store to the other with these columns, and its lines: line n of quantity n.</summary>
    Private Shared Sub InsertBill(ByVal storeCode As Integer, ByVal customerCode As Integer, ByVal series As String, ByVal lineCount As Integer, ByVal ParamArray columns() As Object)
        Insert("ISBill", New Object() {"SCode", storeCode, "BillDate", BillDate, "BSeries", series, "BNumber", 1, "CustomerCode", customerCode}.Concat(columns).ToArray())
        For n As Integer = 1 To lineCount
            InsertLine(storeCode, BillDate, series, 1, n, "61" & n, "Item " & n, n, 100 * n, 60 * n, 6 * n, 0, 0, 6 * n)
        Next
    End Sub

    <Fact>
    Public Sub GridShowsTenLinesEachWithItsOwnChapterWhileTheAssessableTotalCoversAll()
        InsertStores(9301, 9302)
        InsertBill(9301, 9302, "IS01", 12)
        Execute("UPDATE ISBillLine SET ChapterNumber = NULL, Commodity = NULL WHERE SCode = @p0 AND LineNumber = 2", 9301)

        Dim report As RISHeaderPrint4MirevioNew = PrintBill(9301, BillDate, "IS01", 1, "ORIGINAL")

        Assert.Equal({"", "", "2"}, {report.CellCest1.Text, report.CellCommodity1.Text, report.CellQty1.Text})
        Assert.Equal("10", report.CellQty9.Text)
        Assert.Equal("4680", report.CellAssessableTtl.Text)
    End Sub

    <Fact>
    Public Sub RateCaptionsComeFromTheFirstLineUnlessTheAbatementIsNoneOrWhole()
        InsertStores(9303, 9304)
        InsertBill(9303, 9304, "IS60", 2, "HAbatement", 60, "HCenvat", 8, "HEduCESS", 2, "HShEducess", 0)
        InsertBill(9303, 9304, "IS0", 1, "HAbatement", 0, "HCenvat", 8, "HEduCESS", 2, "HShEducess", 1)
        InsertBill(9303, 9304, "IS100", 1, "HAbatement", 100, "HCenvat", 8, "HEduCESS", 2, "HShEducess", 1)

        Dim report As RISHeaderPrint4MirevioNew = PrintBill(9303, BillDate, "IS60", 1, "ORIGINAL")
        Assert.Equal({"Assessable  Value(60% Of MRP)", "Cenvat @8 % Adv.", "Edu.Cess 2% on Cenvat", Designed.XrTableCell26.Text}, _
                     {report.XrTableCell33.Text, report.XrTableCell24.Text, report.XrTableCell25.Text, report.XrTableCell26.Text})

        For Each series As String In {"IS0", "IS100"}
            report = PrintBill(9303, BillDate, series, 1, "ORIGINAL")
            Assert.Equal({Designed.XrTableCell33.Text, Designed.XrTableCell24.Text, Designed.XrTableCell25.Text, Designed.XrTableCell26.Text}, _
                         {report.XrTableCell33.Text, report.XrTableCell24.Text, report.XrTableCell25.Text, report.XrTableCell26.Text})
        Next
    End Sub

    <Fact>
    Public Sub HeaderGivesTheBillNumberTitleAndDraftMarking()
        InsertStores(9305, 9306, 9307)
        Insert("StoreOption", "StoreCode", 9305, "OptionType", 1, "OptionId", 118, "OptionValue", "1")
        Insert("StoreOption", "StoreCode", 9305, "OptionType", 1, "OptionId", 119, "OptionValue", "draft copy")
        InsertBill(9305, 9306, "IS01", 1, "TransId", 56, "TransactionValidity", 1)
        InsertBill(9307, 9306, "IS01", 1, "TransactionValidity", 1)

        Dim report As RISHeaderPrint4MirevioNew = PrintBill(9305, BillDate, "IS01", 1, "ORIGINAL")
        Assert.Equal("IS01/1", report.CellSeries.Text)
        Assert.Equal("SALES RETURN", report.CellSR.Text)
        Assert.Equal(Color.Red, report.CellSR.ForeColor)
        Assert.Equal("DRAFT COPY", report.Watermark.Text)

        report = PrintBill(9307, BillDate, "IS01", 1, "ORIGINAL")
        Assert.Equal("INVOICE", report.CellSR.Text)
        Assert.Equal(Color.Red, report.CellSR.ForeColor)
        Assert.Equal("", report.Watermark.Text)
    End Sub

    <Fact>
    Public Sub OptionalCellsKeepTheirDesignedTextWhenEmptyAndAnEmptyModeIsAnExtraCopy()
        InsertStores(9308, 9309)
        InsertBill(9308, 9309, "IS01", 1, "TransportName", "", "AgentName", "A. Kumar", "AreaName", "Salem", "OrderNumber", "", _
                   "NotificationNumber", "N-7", "LRNumber", "LR-88", "LRDate", New Date(2026, 4, 2))

        Dim report As RISHeaderPrint4MirevioNew = PrintBill(9308, BillDate, "IS01", 1, "")

        Assert.Equal({Designed.cellTransport.Text, Designed.CellDoc.Text, "A. Kumar", "Salem", Designed.cellBank.Text, "", "N-7"}, _
                     {report.cellTransport.Text, report.CellDoc.Text, report.cellAgent.Text, report.cellDesti.Text, report.cellBank.Text, report.CellOrderNo.Text, report.CellNotifyNumber.Text})
        Assert.Equal({"LR-88", "02/04/2026"}, {report.CellLrno.Text, report.CellLRDate.Text})
        Assert.Equal("Disc :", report.lbllessdiscount.Text)
        Assert.Equal("EXTRA COPY", report.CellMode.Text)
    End Sub

    <Fact>
    Public Sub StoreBlocksFollowTheStoresAddressesAndOwnership()
        ResetStores(9310, 9311)
        Insert("Store", "StoreCode", 9310, "StoreBrandName", "Mirevio Erode", "Address1", "1 Car Street", "Address3", "Gandhi Nagar", "CityName", "Erode", _
               "LandLine", "0424-222", "Fax", "0424-333", "Email", "erode@example.com", "TINNumber", "33000000001", "CSTNumber", "CST-1", "OutletOwnership", 1)
        Insert("Store", "StoreCode", 9311, "StoreBrandName", "Mirevio Coimbatore", "Address1", "7 Bazaar Road", "Address3", "Town Hall", "Pincode", "641001", _
               "CityName", "Coimbatore", "TINNumber", "33999", "CSTNumber", "C-2")
        InsertBill(9310, 9311, "IS01", 1)

        Dim report As RISHeaderPrint4MirevioNew = PrintBill(9310, BillDate, "IS01", 1, "ORIGINAL")

        Assert.Equal("1 Car Street," & vbCrLf & "Gandhi Nagar." & vbCrLf, report.lblCurrentCustomer.Text)
        Assert.Equal("Phno : 0424-222," & vbCrLf & "Faxno : 0424-333," & vbCrLf & "Email : erode@example.com", report.lblCurrentCustDetails1.Text)
        Assert.Equal("TINNo : 33000000001," & vbCrLf & "CSTNo : CST-1", report.lblCurrentCustDetails2.Text)
        Assert.False(report.XrPictureBox1.Visible Or report.XrPictureBox2.Visible)
        Assert.Equal({"", "", "", "", "", ""}, {report.XrLabel17.Text, report.XrLabel9.Text, report.lblRemarks.Text, report.lblAmtInWords.Text, report.XrLabel13.Text, report.XrLabel14.Text})

        Assert.Equal("7 Bazaar Road," & vbCrLf & "Town Hall - 641001." & vbCrLf & "Coimbatore." & vbCrLf, report.lblCustomerAddress.Text)
        Assert.Equal({Designed.lblPhoneNumber.Text, "TIN        : 33999", "CST No. : C-2"}, {report.lblPhoneNumber.Text, report.lblTinNumber.Text, report.lblCSTNumber.Text})
    End Sub

    <Fact>
    Public Sub UnknownReceivingStoreEndsInAnApplicationException()
        InsertStores(9312)
        ResetStores(9313)
        InsertBill(9312, 9313, "IS01", 1)

        Dim thrown As ApplicationException = Assert.Throws(Of ApplicationException)(Function() PrintBill(9312, BillDate, "IS01", 1, "ORIGINAL"))
        Assert.EndsWith("-ssp_GetStoreDetails4PrintOut", thrown.Message)
    End Sub
End Class

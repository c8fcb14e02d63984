Partial Class RISHeaderPrint4MirevioNew
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNetAmt = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblRoundOffAmt = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTotalAmt = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTNCSTAmt = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSubTotal2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTNVat = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMRP = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbllessdiscount = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDiscountAmt = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSubTotal1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblExcessDuty = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCest9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodity9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValue9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessable9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvat9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCess9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCess9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellCestTtl = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCommodityTtl = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQtyTtl = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpValueTtl = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAssessableTtl = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellCenvatTtl = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEduCessTtl = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellShEduCessTtl = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotalTtl = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellSR = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellSeries = New DevExpress.XtraReports.UI.XRLabel
        Me.CellDate = New DevExpress.XtraReports.UI.XRLabel
        Me.CurrentStoreBrand = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCurrentCustomer = New DevExpress.XtraReports.UI.XRLabel
        Me.CellMode = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCurrentCustDetails1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTransport = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CelldateAndtime1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellDateAndTime = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.lblCurrentCustDetails2 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellDesti = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDest = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellOrderNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellOrderNoDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellBank = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellBankPlace = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDoc = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDocThrough = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellAgentName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAgent = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTransportName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTP = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellNotifyNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellBales = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.CellDateAndBaleNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellLrno = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellLRDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.CelltotalPcs = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel
        Me.lblCSTNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTinNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPhoneNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.lblRemarks = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellAddress2 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 0
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.XrTable7, Me.XrTable6})
        Me.GroupHeader1.Height = 330
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.StylePriority.UseTextAlignment = False
        Me.GroupHeader1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel1
        '
        Me.XrPanel1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel26, Me.XrLabel24, Me.XrLabel22, Me.lblNetAmt, Me.XrLabel33, Me.lblRoundOffAmt, Me.XrLabel31, Me.lblTotalAmt, Me.lblTNCSTAmt, Me.lblSubTotal2, Me.XrLabel27, Me.lblTNVat, Me.lblMRP, Me.XrLabel20, Me.lbllessdiscount, Me.lblDiscountAmt, Me.XrLabel23, Me.lblSubTotal1, Me.XrLabel25, Me.lblExcessDuty})
        Me.XrPanel1.Location = New System.Drawing.Point(553, 50)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Size = New System.Drawing.Size(213, 280)
        Me.XrPanel1.StylePriority.UseBorderColor = False
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.Location = New System.Drawing.Point(0, 100)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.Size = New System.Drawing.Size(27, 20)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "Add"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.Location = New System.Drawing.Point(0, 60)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(27, 20)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "Add"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel22.Location = New System.Drawing.Point(0, 20)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.Size = New System.Drawing.Size(30, 20)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "Less"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNetAmt
        '
        Me.lblNetAmt.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblNetAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetAmt.Location = New System.Drawing.Point(97, 260)
        Me.lblNetAmt.Name = "lblNetAmt"
        Me.lblNetAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNetAmt.Size = New System.Drawing.Size(115, 20)
        Me.lblNetAmt.StylePriority.UseBorders = False
        Me.lblNetAmt.StylePriority.UseFont = False
        Me.lblNetAmt.StylePriority.UseTextAlignment = False
        Me.lblNetAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.Location = New System.Drawing.Point(0, 260)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.Size = New System.Drawing.Size(97, 20)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "Net Amount Rounded to Rs."
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblRoundOffAmt
        '
        Me.lblRoundOffAmt.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRoundOffAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoundOffAmt.Location = New System.Drawing.Point(69, 160)
        Me.lblRoundOffAmt.Name = "lblRoundOffAmt"
        Me.lblRoundOffAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRoundOffAmt.Size = New System.Drawing.Size(143, 20)
        Me.lblRoundOffAmt.StylePriority.UseBorders = False
        Me.lblRoundOffAmt.StylePriority.UseFont = False
        Me.lblRoundOffAmt.StylePriority.UseTextAlignment = False
        Me.lblRoundOffAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel31.CanGrow = False
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.Location = New System.Drawing.Point(0, 160)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.Size = New System.Drawing.Size(69, 20)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "Rounded Off"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTotalAmt
        '
        Me.lblTotalAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTotalAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmt.Location = New System.Drawing.Point(72, 120)
        Me.lblTotalAmt.Name = "lblTotalAmt"
        Me.lblTotalAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotalAmt.Size = New System.Drawing.Size(140, 20)
        Me.lblTotalAmt.StylePriority.UseBorders = False
        Me.lblTotalAmt.StylePriority.UseFont = False
        Me.lblTotalAmt.StylePriority.UseTextAlignment = False
        Me.lblTotalAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTNCSTAmt
        '
        Me.lblTNCSTAmt.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTNCSTAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTNCSTAmt.Location = New System.Drawing.Point(145, 100)
        Me.lblTNCSTAmt.Name = "lblTNCSTAmt"
        Me.lblTNCSTAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTNCSTAmt.Size = New System.Drawing.Size(67, 20)
        Me.lblTNCSTAmt.StylePriority.UseBorders = False
        Me.lblTNCSTAmt.StylePriority.UseFont = False
        Me.lblTNCSTAmt.StylePriority.UseTextAlignment = False
        Me.lblTNCSTAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblSubTotal2
        '
        Me.lblSubTotal2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSubTotal2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotal2.Location = New System.Drawing.Point(72, 80)
        Me.lblSubTotal2.Name = "lblSubTotal2"
        Me.lblSubTotal2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubTotal2.Size = New System.Drawing.Size(140, 20)
        Me.lblSubTotal2.StylePriority.UseBorders = False
        Me.lblSubTotal2.StylePriority.UseFont = False
        Me.lblSubTotal2.StylePriority.UseTextAlignment = False
        Me.lblSubTotal2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.Location = New System.Drawing.Point(0, 80)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.Size = New System.Drawing.Size(58, 20)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "Sub Total"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTNVat
        '
        Me.lblTNVat.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTNVat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTNVat.Location = New System.Drawing.Point(27, 100)
        Me.lblTNVat.Name = "lblTNVat"
        Me.lblTNVat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTNVat.Size = New System.Drawing.Size(118, 20)
        Me.lblTNVat.StylePriority.UseBorders = False
        Me.lblTNVat.StylePriority.UseFont = False
        Me.lblTNVat.StylePriority.UseTextAlignment = False
        Me.lblTNVat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMRP
        '
        Me.lblMRP.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMRP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMRP.Location = New System.Drawing.Point(72, 0)
        Me.lblMRP.Name = "lblMRP"
        Me.lblMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMRP.Size = New System.Drawing.Size(140, 20)
        Me.lblMRP.StylePriority.UseBorders = False
        Me.lblMRP.StylePriority.UseFont = False
        Me.lblMRP.StylePriority.UseTextAlignment = False
        Me.lblMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Size = New System.Drawing.Size(72, 20)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "MRP Value :"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lbllessdiscount
        '
        Me.lbllessdiscount.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lbllessdiscount.CanGrow = False
        Me.lbllessdiscount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllessdiscount.Location = New System.Drawing.Point(30, 20)
        Me.lbllessdiscount.Name = "lbllessdiscount"
        Me.lbllessdiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbllessdiscount.Size = New System.Drawing.Size(106, 20)
        Me.lbllessdiscount.StylePriority.UseBorders = False
        Me.lbllessdiscount.StylePriority.UseFont = False
        Me.lbllessdiscount.StylePriority.UseTextAlignment = False
        Me.lbllessdiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDiscountAmt
        '
        Me.lblDiscountAmt.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDiscountAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscountAmt.Location = New System.Drawing.Point(136, 20)
        Me.lblDiscountAmt.Name = "lblDiscountAmt"
        Me.lblDiscountAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDiscountAmt.Size = New System.Drawing.Size(76, 20)
        Me.lblDiscountAmt.StylePriority.UseBorders = False
        Me.lblDiscountAmt.StylePriority.UseFont = False
        Me.lblDiscountAmt.StylePriority.UseTextAlignment = False
        Me.lblDiscountAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.Location = New System.Drawing.Point(0, 40)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.Size = New System.Drawing.Size(58, 20)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "Sub Total"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSubTotal1
        '
        Me.lblSubTotal1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSubTotal1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotal1.Location = New System.Drawing.Point(72, 40)
        Me.lblSubTotal1.Name = "lblSubTotal1"
        Me.lblSubTotal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubTotal1.Size = New System.Drawing.Size(140, 20)
        Me.lblSubTotal1.StylePriority.UseBorders = False
        Me.lblSubTotal1.StylePriority.UseFont = False
        Me.lblSubTotal1.StylePriority.UseTextAlignment = False
        Me.lblSubTotal1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.Location = New System.Drawing.Point(27, 60)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(67, 20)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Excise Duty:"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblExcessDuty
        '
        Me.lblExcessDuty.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblExcessDuty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExcessDuty.Location = New System.Drawing.Point(94, 60)
        Me.lblExcessDuty.Name = "lblExcessDuty"
        Me.lblExcessDuty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblExcessDuty.Size = New System.Drawing.Size(118, 20)
        Me.lblExcessDuty.StylePriority.UseBorders = False
        Me.lblExcessDuty.StylePriority.UseFont = False
        Me.lblExcessDuty.StylePriority.UseTextAlignment = False
        Me.lblExcessDuty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable7
        '
        Me.XrTable7.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable7.Location = New System.Drawing.Point(0, 50)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow21, Me.XrTableRow20, Me.XrTableRow22, Me.XrTableRow23, Me.XrTableRow24, Me.XrTableRow25, Me.XrTableRow28, Me.XrTableRow29, Me.XrTableRow31, Me.XrTableRow26})
        Me.XrTable7.Size = New System.Drawing.Size(553, 280)
        Me.XrTable7.StylePriority.UseBorderColor = False
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.StylePriority.UseFont = False
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellCest, Me.CellCommodity, Me.CellQty, Me.CellMrpValue, Me.CellAssessable, Me.CellCenvat, Me.cellEduCess, Me.CellShEduCess, Me.CellTotal})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(553, 20)
        '
        'CellCest
        '
        Me.CellCest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellCest.Location = New System.Drawing.Point(0, 0)
        Me.CellCest.Name = "CellCest"
        Me.CellCest.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellCest.Size = New System.Drawing.Size(67, 20)
        Me.CellCest.StylePriority.UseFont = False
        Me.CellCest.StylePriority.UseTextAlignment = False
        Me.CellCest.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellCommodity
        '
        Me.CellCommodity.Location = New System.Drawing.Point(67, 0)
        Me.CellCommodity.Name = "CellCommodity"
        Me.CellCommodity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellCommodity.Size = New System.Drawing.Size(64, 20)
        Me.CellCommodity.StylePriority.UseTextAlignment = False
        Me.CellCommodity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellQty
        '
        Me.CellQty.Location = New System.Drawing.Point(131, 0)
        Me.CellQty.Name = "CellQty"
        Me.CellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellQty.Size = New System.Drawing.Size(43, 20)
        Me.CellQty.StylePriority.UseTextAlignment = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class

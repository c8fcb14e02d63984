' Builds a printable bill report for one transaction, identified by the date, series, number and
' store code set through the properties before CreatePrint is called. CreatePrint opens the shared
' connection and asks ISBillHelper twice for the same bill, once for the line rows and once for
' the totals node. It copies up to ten rows into fixed cell sets and the totals into labels. It
' then reads address details twice through one stored procedure, first for StoreCode as the
' issuing store and then for the bill's CustomerCode as the recipient, and closes the connection
' in the Finally block whatever the outcome.
Imports Fennoren.Web.Util4ISPrint
Imports System.Data.Common
Imports System.Xml
Imports System.Text
Imports System.IO
Imports System.Collections

Imports Fennoren.Web.Help.Helper

Imports Fennoren.Shopaid.Interfaces
''' <summary>
''' Print builder for an internal sales bill. CreatePrint reads the bill lines and totals through
''' ISBillHelper and the store details through a stored procedure, and fills a
''' RISHeaderPrint4MirevioNew report with them.
''' </summary>
Public Class WelmeRo
    Implements IISPrint

#Region "Variables"

    ''' <summary>
    ''' Backing fields for the IISPrint properties; CreatePrint reads the store code, date, number,
    ''' series and mode from them, so these must be set before it runs.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As DateTime
    Private Print_TransactionNumber As Integer
    ''' <summary>
    ''' Must not be Nothing when CreatePrint runs, because the series is searched for an "R" when
    ''' the bill number is formatted.
    ''' </summary>
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String
    ''' <summary>
    ''' Held at class level so the Finally block in CreatePrint can close whatever connection the
    ''' method opened, on success as well as on failure.
    ''' </summary>
    Private Con As DbConnection
    ''' <summary>
    ''' CreatePrint declares a local Hashtable of the same name, so its lookups use that local
    ''' rather than this field.
    ''' </summary>
    Private ParamTable As Hashtable


#End Region

    ''' <summary>
    ''' Returns the filled report object; every value it prints comes from the two ISBillHelper
    ''' replies, the two store-detail replies and two option values, so any reply missing a required
    ''' element or attribute ends in an exception.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IISPrint.CreatePrint
        ' Holds the name of the stage reached; each later block overwrites it before it starts.
        Dim strvalue As String = "1"
        Try
            Dim customerXml As XmlDocument
            ' "0.##" keeps at most two decimals and drops trailing zeros, so 1234.567 prints as
            ' "1234.57" and 1234.5 prints as "1234.5".
            Dim strFormat As String = "0.##"
            Dim XrReortHeader As New RISHeaderPrint4MirevioNew
            Dim strCustomerAddress As New StringBuilder
            Dim strCustomer As New StringBuilder
            Dim strCustDetails1 As New StringBuilder
            Dim strTinCst As New StringBuilder

            Con = GetConnection()
            ' GetConnection may hand back a connection that is already open, so Open is called
            ' only when it is not.
            If Con.State <> ConnectionState.Open Then Con.Open()

            strvalue = "HeaderStr"

            Dim strhead As String
            Dim ParamTable As New Hashtable
            Dim retxml As String

            ' The same four keys identify the bill in both requests; only Mode differs, so the
            ' rows and the totals describe one transaction.
            ParamTable.Add("BillDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", StoreCode)
            ParamTable.Add("Mode", "Header")

            ' The "Header" reply is the XML of the bill's line rows, which is loaded into a
            ' DataSet further down.
            retxml = ISBillHelper.GetISPrint4Mirevio(Con, ParamTable, "Header")

            strvalue = "HeaderTtlStr"
            Dim strtotal As String
            ' Clearing before refilling avoids a duplicate-key error from Hashtable.Add on the
            ' second request.
            ParamTable.Clear()
            ParamTable.Add("BillDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", StoreCode)
            ParamTable.Add("Mode", "HeaderTotal")
            strtotal = ISBillHelper.GetISPrint4Mirevio(Con, ParamTable, "HeaderTotal")

            Dim s As New StringReader(retxml)
            Dim dtset As New DataSet
            ' ReadXml infers the tables from the reply, so the first inferred table holds the
            ' product rows; a reply that yields no table makes Tables(0) fail.
            dtset.ReadXml(s)
            dtset.Tables(0).TableName = "Products"

            ' A total reply without a BillInfo element is treated as an error message and thrown
            ' with the procedure name appended.
            If strtotal.Contains("<BillInfo>") Then
                customerXml = New XmlDocument
                customerXml.LoadXml(strtotal)
            Else
                Throw New ApplicationException(strtotal & "-ssp_GetISPrint4Mirevio")
            End If


            Dim totXmlNode As XmlNode
            ' The totals node must exist; if the path finds nothing, every later attribute read on
            ' it raises an exception.
            totXmlNode = customerXml.DocumentElement.SelectSingleNode("//BillInfo/BillHeaderTotal")

            strvalue = "Row Binding"

            Dim BCest, bCommod As String
            Dim amount As Double
            ' amount sums AccessableValue over all rows, including those beyond the tenth that get
            ' no cells, so the assessable total can exceed the sum of the printed rows.
            BCest = "" : bCommod = "" : amount = 0.0
            For i As Integer = 0 To dtset.Tables(0).Rows.Count - 1
                ' A row with a null ChapterNumber or Commodity prints that cell empty.
                BCest = "" : bCommod = ""
                ' If the reply has no such column at all, the cell stays blank instead of failing
                ' on a missing column.
                If (dtset.Tables(0).Columns.Contains("ChapterNumber")) Then
                    If Not (dtset.Tables(0).Rows(i)("ChapterNumber") Is DBNull.Value) Then
                        BCest = dtset.Tables(0).Rows(i)("ChapterNumber")
                    End If
                End If
                If (dtset.Tables(0).Columns.Contains("Commodity")) Then
                    If Not (dtset.Tables(0).Rows(i)("Commodity") Is DBNull.Value) Then
                        bCommod = dtset.Tables(0).Rows(i)("Commodity")
                    End If
                End If
                ' Val reads the leading numeric text of the value, so "120.50" adds 120.5 to the
                ' running total.
                amount = amount + Val(dtset.Tables(0).Rows(i)("AccessableValue"))

                ' The rate captions always come from the first row, so every pass sets the same
                ' text; they are rewritten only when HAbatement is neither 0 nor 100, otherwise
                ' the report's own captions stay. With HAbatement 35 the caption becomes
                ' "Assessable  Value(35% Of MRP)".
                If (Not dtset.Tables(0).Rows(0)("HAbatement") Is Nothing) And dtset.Tables(0).Rows(0)("HAbatement") <> 0 And dtset.Tables(0).Rows(0)("HAbatement") <> 100 Then
                    XrReortHeader.XrTableCell33.Text = "Assessable  Value" & "(" & dtset.Tables(0).Rows(0)("HAbatement").ToString & "% Of MRP)"

                    ' The Cenvat, Edu.Cess and Sh.Edu. captions are nested under the abatement
                    ' test, so each changes only when that test passes and its own rate is
                    ' non-zero.
                    If (Not dtset.Tables(0).Rows(0)("HCenvat") Is Nothing) And dtset.Tables(0).Rows(0)("HCenvat") <> 0 Then
                        XrReortHeader.XrTableCell24.Text = "Cenvat @" + dtset.Tables(0).Rows(0)("HCenvat").ToString & " % Adv."
                    End If

                    If (Not dtset.Tables(0).Rows(0)("HEduCESS") Is Nothing) And dtset.Tables(0).Rows(0)("HEduCESS") <> 0 Then
                        XrReortHeader.XrTableCell25.Text = "Edu.Cess " & dtset.Tables(0).Rows(0)("HEduCESS").ToString & "% on Cenvat"
                    End If

                    If (Not dtset.Tables(0).Rows(0)("HShEducess") Is Nothing) And dtset.Tables(0).Rows(0)("HShEducess") <> 0 Then
                        XrReortHeader.XrTableCell26.Text = "Sh.Edu. cess " & dtset.Tables(0).Rows(0)("HShEducess").ToString & " % on Cenvat"
                    End If
                End If

                ' Row i fills the cell set whose name ends in i, with no suffix for row 0; the
                ' report has sets for rows 0 to 9 only, so an eleventh row and later ones print
                ' nothing.
                If i = 0 Then
                    XrReortHeader.CellCest.Text = BCest
                    XrReortHeader.CellCommodity.Text = bCommod
                    XrReortHeader.CellQty.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal.Text = dtset.Tables(0).Rows(i)("Total")
                End If
                If i = 1 Then
                    XrReortHeader.CellCest1.Text = BCest
                    XrReortHeader.CellCommodity1.Text = bCommod
                    XrReortHeader.CellQty1.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue1.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable1.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat1.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess1.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess1.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal1.Text = dtset.Tables(0).Rows(i)("Total")
                End If

                If i = 2 Then
                    XrReortHeader.CellCest2.Text = BCest
                    XrReortHeader.CellCommodity2.Text = bCommod
                    XrReortHeader.CellQty2.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue2.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable2.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat2.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess2.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess2.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal2.Text = dtset.Tables(0).Rows(i)("Total")
                End If

                If i = 3 Then
                    XrReortHeader.CellCest3.Text = BCest
                    XrReortHeader.CellCommodity3.Text = bCommod
                    XrReortHeader.CellQty3.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue3.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable3.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat3.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess3.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess3.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal3.Text = dtset.Tables(0).Rows(i)("Total")
                End If
                If i = 4 Then
                    XrReortHeader.CellCest4.Text = BCest
                    XrReortHeader.CellCommodity4.Text = bCommod
                    XrReortHeader.CellQty4.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue4.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable4.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat4.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess4.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess4.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal4.Text = dtset.Tables(0).Rows(i)("Total")
                End If
                If i = 5 Then
                    XrReortHeader.CellCest5.Text = BCest
                    XrReortHeader.CellCommodity5.Text = bCommod
                    XrReortHeader.CellQty5.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue5.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable5.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat5.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess5.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess5.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal5.Text = dtset.Tables(0).Rows(i)("Total")
                End If
                If i = 6 Then
                    XrReortHeader.CellCest6.Text = BCest
                    XrReortHeader.CellCommodity6.Text = bCommod
                    XrReortHeader.CellQty6.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue6.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable6.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat6.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess6.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess6.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal6.Text = dtset.Tables(0).Rows(i)("Total")
                End If
                If i = 7 Then
                    XrReortHeader.CellCest7.Text = BCest
                    XrReortHeader.CellCommodity7.Text = bCommod
                    XrReortHeader.CellQty7.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue7.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable7.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat7.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess7.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess7.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal7.Text = dtset.Tables(0).Rows(i)("Total")
                End If
                If i = 8 Then
                    XrReortHeader.CellCest8.Text = BCest
                    XrReortHeader.CellCommodity8.Text = bCommod
                    XrReortHeader.CellQty8.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue8.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable8.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat8.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess8.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess8.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal8.Text = dtset.Tables(0).Rows(i)("Total")
                End If
                If i = 9 Then
                    XrReortHeader.CellCest9.Text = BCest
                    XrReortHeader.CellCommodity9.Text = bCommod
                    XrReortHeader.CellQty9.Text = dtset.Tables(0).Rows(i)("Quantity")
                    XrReortHeader.CellMrpValue9.Text = dtset.Tables(0).Rows(i)("MRPValue")
                    XrReortHeader.CellAssessable9.Text = dtset.Tables(0).Rows(i)("AccessableValue")
                    XrReortHeader.CellCenvat9.Text = dtset.Tables(0).Rows(i)("CenVAT")
                    XrReortHeader.cellEduCess9.Text = dtset.Tables(0).Rows(i)("EduCESS")
                    XrReortHeader.CellShEduCess9.Text = dtset.Tables(0).Rows(i)("ShEduCESS")
                    XrReortHeader.CellTotal9.Text = dtset.Tables(0).Rows(i)("Total")
                End If

            Next

            strvalue = "Value Biniding"

            ' Unlike the assessable total, the other column totals are taken from the totals node
            ' rather than summed from the rows.
            XrReortHeader.CellQtyTtl.Text = totXmlNode.Attributes("TtlQuantity").Value
            XrReortHeader.CellMrpValueTtl.Text = totXmlNode.Attributes("TtlMRPValue").Value
            XrReortHeader.CellAssessableTtl.Text = Format(amount, strFormat)
            XrReortHeader.CellCenvatTtl.Text = totXmlNode.Attributes("TtlCenVAT").Value
            XrReortHeader.cellEduCessTtl.Text = totXmlNode.Attributes("TtlEduCESS").Value
            XrReortHeader.CellShEduCessTtl.Text = totXmlNode.Attributes("TtlShEduCESS").Value
            XrReortHeader.CellTotalTtl.Text = totXmlNode.Attributes("TotalAmt").Value
            XrReortHeader.lblMRP.Text = totXmlNode.Attributes("TtlMRPValue").Value
            XrReortHeader.lblDiscountAmt.Text = totXmlNode.Attributes("DiscountAmount").Value
            XrReortHeader.lblSubTotal1.Text = totXmlNode.Attributes("SubTotal1").Value
            ' The excise-duty label shows the same TotalAmt value as the table's grand total cell.
            XrReortHeader.lblExcessDuty.Text = totXmlNode.Attributes("TotalAmt").Value
            XrReortHeader.lblSubTotal2.Text = totXmlNode.Attributes("SubTotal2").Value

            XrReortHeader.lblTNCSTAmt.Text = totXmlNode.Attributes("TtlTNGSTAmount").Value
            XrReortHeader.lblTotalAmt.Text = totXmlNode.Attributes("GrandTotal").Value
            ' CInt rounds the grand total to a whole number, so "1234.60" gives a net amount of
            ' "1235".
            XrReortHeader.lblNetAmt.Text = Format(CInt(totXmlNode.Attributes("GrandTotal").Value), strFormat)
            ' Round-off is the rounded amount minus the exact one: for "1234.60" it is (1234.6 -
            ' 1235) * -1 = 0.4, printed "0.4"; for "1234.40" CInt gives 1234 and the result prints
            ' "-0.4".
            XrReortHeader.lblRoundOffAmt.Text = Format(((CDbl(totXmlNode.Attributes("GrandTotal").Value) - CInt(totXmlNode.Attributes("GrandTotal").Value)) * -1), strFormat)
            ' The amount in words uses the rounded whole amount, the same figure as the net
            ' amount.
            XrReortHeader.lblAmtInWords.Text = AmountInWords(CInt(totXmlNode.Attributes("GrandTotal").Value))
            XrReortHeader.CelltotalPcs.Text = "TOTAL NO.OF PCS = " & CInt(totXmlNode.Attributes("TtlQuantity").Value)


            strvalue = "BillSeries"

            ' A series such as "AR12" with number 45 splits into "A" and "12" and prints
            ' "A/R12/45"; text after a second "R" is dropped, and a series without "R" prints as
            ' "series/number".
            If Print_TransactionSeries.Contains("R") Then
                Dim arr() As String = Print_TransactionSeries.Split("R"c)

                XrReortHeader.CellSeries.Text = arr(0) + "/R" + arr(1) + "/" + Print_TransactionNumber.ToString()
            Else
                XrReortHeader.CellSeries.Text = Print_TransactionSeries & "/" & Print_TransactionNumber.ToString()
            End If

            strvalue = "HeaderText"
            ' A TransId of 56 titles the document "SALES RETURN"; any other value gives "INVOICE".
            If CDbl(totXmlNode.Attributes("TransId").Value) = 56 Then
                XrReortHeader.CellSR.Text = "SALES RETURN"
            Else
                XrReortHeader.CellSR.Text = "INVOICE"
            End If

            strvalue = "TransactionValidity"

            ' A TransactionValidity of 1 turns the title, the report text and XrLabel2 red; the
            ' watermark further depends on two store options.
            If CDbl(totXmlNode.Attributes("TransactionValidity").Value) = 1 Then

                XrReortHeader.CellSR.ForeColor = Drawing.Color.Red
                XrReortHeader.ForeColor = Drawing.Color.Red
                XrReortHeader.XrLabel2.ForeColor = Drawing.Color.Red

                ' Only when the option read with the arguments 1 and 118 equals 1 is the option
                ' for 119 read, and its text becomes the watermark.
                If GetOptionValue(1, 118, StoreCode, Con, Nothing) = 1 Then
                    Dim DraftString As Object

                    DraftString = GetOptionValue(1, 119, StoreCode, Con, Nothing)

                    ' A blank option value leaves the report without a watermark even though the
                    ' red colours stay.
                    If DraftString <> "" Then

                        ' The watermark is upper-cased, drawn diagonally behind the content in
                        ' red, with a transparency of 2.
                        XrReortHeader.Watermark.Text = DraftString.ToString.ToUpper
                        XrReortHeader.Watermark.TextDirection = DevExpress.XtraPrinting.Drawing.DirectionMode.ForwardDiagonal
                        XrReortHeader.Watermark.ShowBehind = True
                        XrReortHeader.Watermark.TextTransparency = 2
                        XrReortHeader.Watermark.ForeColor = Drawing.Color.Red
                    End If
                End If

            End If

            XrReortHeader.CellDate.Text = totXmlNode.Attributes("BillDate").Value
            ' BillDate and FormatedBillDate feed two date-and-time cells, each padded with spaces
            ' before the date and between the date and BillTime.
            XrReortHeader.CellDateAndTime.Text = "    " & totXmlNode.Attributes("BillDate").Value & "             " & totXmlNode.Attributes("BillTime").Value
            XrReortHeader.CelldateAndtime1.Text = "    " & totXmlNode.Attributes("FormatedBillDate").Value & "             " & totXmlNode.Attributes("BillTime").Value

            ' These attributes are optional: each is read only when GetNamedItem finds it, and the
            ' first five also skip blank values so the report's own text remains.
            If Not totXmlNode.Attributes.GetNamedItem("TransportName") Is Nothing Then
                If totXmlNode.Attributes("TransportName").Value <> "" Then
                    XrReortHeader.cellTransport.Text = totXmlNode.Attributes("TransportName").Value
                End If
            End If

            If Not totXmlNode.Attributes.GetNamedItem("DocBy") Is Nothing Then
                If totXmlNode.Attributes("DocBy").Value <> "" Then
                    XrReortHeader.CellDoc.Text = totXmlNode.Attributes("DocBy").Value
                End If
            End If

            If Not totXmlNode.Attributes.GetNamedItem("AgentName") Is Nothing Then
                If totXmlNode.Attributes("AgentName").Value <> "" Then
                    XrReortHeader.cellAgent.Text = totXmlNode.Attributes("AgentName").Value
                End If
            End If

            If Not totXmlNode.Attributes.GetNamedItem("AreaName") Is Nothing Then
                If totXmlNode.Attributes("AreaName").Value <> "" Then
                    XrReortHeader.cellDesti.Text = totXmlNode.Attributes("AreaName").Value
                End If
            End If

            If Not totXmlNode.Attributes.GetNamedItem("BankName") Is Nothing Then
                If totXmlNode.Attributes("BankName").Value <> "" Then
                    XrReortHeader.cellBank.Text = totXmlNode.Attributes("BankName").Value
                End If
            End If

            If Not totXmlNode.Attributes.GetNamedItem("OrderNumber") Is Nothing Then
                XrReortHeader.CellOrderNo.Text = totXmlNode.Attributes("OrderNumber").Value
            End If

            If Not totXmlNode.Attributes.GetNamedItem("NotificationNumber") Is Nothing Then
                XrReortHeader.CellNotifyNumber.Text = totXmlNode.Attributes("NotificationNumber").Value
            End If

            ' A positive DiscountPercentage such as "5" gives "Disc ( 5%)"; zero or less gives the
            ' plain "Disc :" caption.
            If CDbl(totXmlNode.Attributes("DiscountPercentage").Value) > 0 Then
                XrReortHeader.lbllessdiscount.Text = "Disc ( " & totXmlNode.Attributes("DiscountPercentage").Value & "%)"
            Else
                XrReortHeader.lbllessdiscount.Text = "Disc :"
            End If
            ' TaxDescription, and LRNumber and LRDate below, are read without a presence check, so
            ' the totals node must carry them.
            XrReortHeader.lblTNVat.Text = "TNVAT/CST (" & totXmlNode.Attributes("TaxDescription").Value & ")"

            If totXmlNode.Attributes("LRNumber").Value <> "" Then
                XrReortHeader.CellLrno.Text = totXmlNode.Attributes("LRNumber").Value
            End If

            If totXmlNode.Attributes("LRDate").Value <> "" Then
                XrReortHeader.CellLRDate.Text = totXmlNode.Attributes("LRDate").Value
            End If

            Dim StoreXMLNdType As XmlNode
            Dim StoreXml As XmlDocument
            Dim strCurrentStoreDetails As String

            ' The first lookup is for the issuing store (StoreCode); a reply without StoreDetails
            ' is thrown as an error with the procedure name appended.
            strCurrentStoreDetails = GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)

            If strCurrentStoreDetails.Contains("<StoreDetails>") Then
                StoreXml = New XmlDocument
                StoreXml.LoadXml(strCurrentStoreDetails)
            Else
                Throw New ApplicationException(strCurrentStoreDetails & "-ssp_GetStoreDetails4PrintOut")
            End If
            StoreXMLNdType = StoreXml.SelectSingleNode("//StoreDetails/Store")

            XrReortHeader.CurrentStoreBrand.Text = StoreXMLNdType.Attributes("StoreBrandName").Value

            Dim strCurrentCity As String
            strCurrentCity = StoreXMLNdType.Attributes("CityName").Value

            ' Each non-blank address line ends with a comma and a line break; Address3 is followed
            ' by the pincode and city only when a pincode is present.
            If StoreXMLNdType.Attributes("Address1").Value <> "" Then strCustomer.Append(StoreXMLNdType.Attributes("Address1").Value & "," & vbCrLf)
            If StoreXMLNdType.Attributes("Address2").Value <> "" Then strCustomer.Append(StoreXMLNdType.Attributes("Address2").Value & "," & vbCrLf)
            If StoreXMLNdType.Attributes("Address3").Value <> "" Then

                If Not IsDBNull(StoreXMLNdType.Attributes("Pincode").Value) And StoreXMLNdType.Attributes("Pincode").Value <> "" Then
                    strCustomer.Append(StoreXMLNdType.Attributes("Address3").Value & " - " & StoreXMLNdType.Attributes("Pincode").Value & "," & strCurrentCity & vbCrLf)
                Else
                    strCustomer.Append(StoreXMLNdType.Attributes("Address3").Value & "." & vbCrLf)
                End If
            End If
            XrReortHeader.lblCurrentCustomer.Text = strCustomer.ToString
            ' OutletOwnership is compared as a number, so only a value equal to 1 adds the phone,
            ' fax and email block and the TIN/CST block; a blank value skips the comparison.
            If StoreXMLNdType.Attributes("OutletOwnership").Value <> "" Then
                If StoreXMLNdType.Attributes("OutletOwnership").Value = 1 Then
                    If StoreXMLNdType.Attributes("LandLine").Value <> "" Then strCustDetails1.Append("Phno : " & StoreXMLNdType.Attributes("LandLine").Value)
                    If StoreXMLNdType.Attributes("Fax").Value <> "" Then strCustDetails1.Append("," & vbCrLf & "Faxno : " & StoreXMLNdType.Attributes("Fax").Value)
                    If StoreXMLNdType.Attributes("Email").Value <> "" Then strCustDetails1.Append("," & vbCrLf & "Email : " & StoreXMLNdType.Attributes("Email").Value)

                    ' Fax and Email begin with a comma and line break, so when LandLine is blank
                    ' the text starts with that separator.
                    XrReortHeader.lblCurrentCustDetails1.Text = strCustDetails1.ToString

                    If StoreXMLNdType.Attributes("TINNumber").Value <> "" Then strTinCst.Append("TINNo : " & StoreXMLNdType.Attributes("TINNumber").Value)
                    If StoreXMLNdType.Attributes("CSTNumber").Value <> "" Then strTinCst.Append("," & vbCrLf & "CSTNo : " & StoreXMLNdType.Attributes("CSTNumber").Value)
                    XrReortHeader.lblCurrentCustDetails2.Text = strTinCst.ToString
                End If
            End If

            ' For an outlet-ownership value of 1 the pictures are hidden and several labels are
            ' cleared, including the amount in words filled earlier, so that case prints no amount
            ' in words.
            If StoreXMLNdType.Attributes("OutletOwnership").Value <> "" Then
                If StoreXMLNdType.Attributes("OutletOwnership").Value = 1 Then
                    XrReortHeader.XrPictureBox1.Visible = False
                    XrReortHeader.XrPictureBox2.Visible = False
                    XrReortHeader.XrLabel17.Text = ""
                    XrReortHeader.XrLabel9.Text = ""
                    XrReortHeader.lblRemarks.Text = ""
                    XrReortHeader.lblAmtInWords.Text = ""
                    XrReortHeader.XrLabel13.Text = ""
                    XrReortHeader.XrLabel14.Text = ""


                End If
            End If

            strvalue = "StoreDetail"

            Dim strStoreDetails As String

            ' The second lookup reuses the same procedure with the bill's CustomerCode, so the
            ' recipient's address comes from the same store-details table.
            strStoreDetails = GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", totXmlNode.Attributes("CustomerCode").Value)

            If strStoreDetails.Contains("<StoreDetails>") Then
                StoreXml = New XmlDocument
                StoreXml.LoadXml(strStoreDetails)
            Else
                Throw New ApplicationException(strStoreDetails & "-ssp_GetStoreDetails4PrintOut")
            End If
            StoreXMLNdType = StoreXml.SelectSingleNode("//StoreDetails/Store")

            ' Unlike the issuing store's block, this address always ends with a line holding
            ' CityName, and Address3 ends with a full stop.
            If StoreXMLNdType.Attributes("Address1").Value <> "" Then strCustomerAddress.Append(StoreXMLNdType.Attributes("Address1").Value & "," & vbCrLf)
            If StoreXMLNdType.Attributes("Address2").Value <> "" Then strCustomerAddress.Append(StoreXMLNdType.Attributes("Address2").Value & "," & vbCrLf)
            If StoreXMLNdType.Attributes("Address3").Value <> "" Then
                If Not IsDBNull(StoreXMLNdType.Attributes("Pincode").Value) And StoreXMLNdType.Attributes("Pincode").Value <> "" Then
                    strCustomerAddress.Append(StoreXMLNdType.Attributes("Address3").Value & " - " & StoreXMLNdType.Attributes("Pincode").Value & "." & vbCrLf)
                Else
                    strCustomerAddress.Append(StoreXMLNdType.Attributes("Address3").Value & "." & vbCrLf)
                End If
            End If
            strCustomerAddress.Append(StoreXMLNdType.Attributes("CityName").Value & "." & vbCrLf)
            XrReortHeader.lblCustomerAddress.Text = strCustomerAddress.ToString

            ' Phone, TIN and CST labels are set only when non-blank, so blank values keep the
            ' report's own text.
            If StoreXMLNdType.Attributes("LandLine").Value <> "" Then XrReortHeader.lblPhoneNumber.Text = "Phone    : " & StoreXMLNdType.Attributes("LandLine").Value
            If StoreXMLNdType.Attributes("TINNumber").Value <> "" Then XrReortHeader.lblTinNumber.Text = "TIN        : " & StoreXMLNdType.Attributes("TINNumber").Value
            If StoreXMLNdType.Attributes("CSTNumber").Value <> "" Then XrReortHeader.lblCSTNumber.Text = "CST No. : " & StoreXMLNdType.Attributes("CSTNumber").Value

            ' In VB a Nothing string compares equal to "", so an unset Mode also prints "EXTRA
            ' COPY".
            If Not Mode = "" Then
                XrReortHeader.CellMode.Text = Mode
            Else
                XrReortHeader.CellMode.Text = "EXTRA COPY"
            End If


            strvalue = "CustomerDetail"
            ' These captions are fixed text, set the same way for every bill.
            XrReortHeader.CellOrderNoDate.Text = "Order No. & Date :"
            XrReortHeader.CellDocThrough.Text = "Doc.Through       :"
            XrReortHeader.CellAgentName.Text = "Agent                 :"
            XrReortHeader.CellBankPlace.Text = "Bank Place  :"
            XrReortHeader.CellDest.Text = "Destination :"

            Return XrReortHeader
        Catch ex As Exception
            Throw ex
        Finally
            ' Closes the class-level connection whether the report is returned or an exception
            ' leaves the method.
            If Not Con Is Nothing Then Con.Close()
        End Try
    End Function
#Region "Properties"


    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property


    ''' <summary>
    ''' Caption printed in the mode cell of the report; a blank or unset value prints "EXTRA COPY".
    ''' </summary>
    Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' Selects the bill in both ISBillHelper requests, the issuing store's address lookup and the
    ''' watermark option lookups.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IISPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property
    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IISPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Passed as BillDate to both ISBillHelper requests to pick out the bill.
    ''' </summary>
    Public Property TransactionDate() As DateTime Implements Fennoren.Shopaid.Interfaces.IISPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As DateTime)
            Print_TransactionDate = Value
        End Set
    End Property
    ''' <summary>
    ''' Passed as BNumber to both requests and appended after the series in the printed bill number.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IISPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Passed as BSeries to both requests; an "R" inside it changes how the printed bill number is
    ''' laid out.
    ''' </summary>
    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property
    Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property
#End Region

End Class

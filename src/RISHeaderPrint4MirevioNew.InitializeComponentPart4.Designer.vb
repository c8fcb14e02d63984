Partial Class RISHeaderPrint4MirevioNew
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RISHeaderPrint4MirevioNew))
        '
        'XrTable6
        '
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell27, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell28, Me.XrTableCell29})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(766, 50)
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell23.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(67, 50)
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "CEST.SHNo"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Location = New System.Drawing.Point(67, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(64, 50)
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "Commodity"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.Location = New System.Drawing.Point(131, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell31.Size = New System.Drawing.Size(43, 50)
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        Me.XrTableCell31.Text = "Qty"
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Location = New System.Drawing.Point(174, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(65, 50)
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.Text = "MRP Value"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Location = New System.Drawing.Point(239, 0)
        Me.XrTableCell33.Multiline = True
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(64, 50)
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        Me.XrTableCell33.Text = "Assessable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Value(45% Of MRP)"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell24.Location = New System.Drawing.Point(303, 0)
        Me.XrTableCell24.Multiline = True
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(62, 50)
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "Cenvat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@10%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Adv."
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Location = New System.Drawing.Point(365, 0)
        Me.XrTableCell25.Multiline = True
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(65, 50)
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "Edu.Cess" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2% on" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cenvat"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Location = New System.Drawing.Point(430, 0)
        Me.XrTableCell26.Multiline = True
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(61, 50)
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.Text = "Sh.Edu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cess 1%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Cenvat"
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Location = New System.Drawing.Point(491, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(62, 50)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = "Total"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell29.Location = New System.Drawing.Point(553, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(213, 50)
        Me.XrTableCell29.StylePriority.UseBorders = False
        '
        'CellSR
        '
        Me.CellSR.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellSR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellSR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellSR.Location = New System.Drawing.Point(0, 0)
        Me.CellSR.Name = "CellSR"
        Me.CellSR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSR.Size = New System.Drawing.Size(150, 20)
        Me.CellSR.StylePriority.UseBorderColor = False
        Me.CellSR.StylePriority.UseBorders = False
        Me.CellSR.StylePriority.UseFont = False
        Me.CellSR.StylePriority.UseTextAlignment = False
        Me.CellSR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.XrLabel2.Location = New System.Drawing.Point(0, 20)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(150, 20)
        Me.XrLabel2.StylePriority.UseBorderColor = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Invoice No. & Date"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellSeries
        '
        Me.CellSeries.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellSeries.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellSeries.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellSeries.Location = New System.Drawing.Point(0, 40)
        Me.CellSeries.Name = "CellSeries"
        Me.CellSeries.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSeries.Size = New System.Drawing.Size(150, 34)
        Me.CellSeries.StylePriority.UseBorderColor = False
        Me.CellSeries.StylePriority.UseBorders = False
        Me.CellSeries.StylePriority.UseFont = False
        Me.CellSeries.StylePriority.UseTextAlignment = False
        Me.CellSeries.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'CellDate
        '
        Me.CellDate.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDate.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDate.Location = New System.Drawing.Point(0, 74)
        Me.CellDate.Name = "CellDate"
        Me.CellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDate.Size = New System.Drawing.Size(150, 38)
        Me.CellDate.StylePriority.UseBorderColor = False
        Me.CellDate.StylePriority.UseBorders = False
        Me.CellDate.StylePriority.UseFont = False
        Me.CellDate.StylePriority.UseTextAlignment = False
        Me.CellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CurrentStoreBrand
        '
        Me.CurrentStoreBrand.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CurrentStoreBrand.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CurrentStoreBrand.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentStoreBrand.Location = New System.Drawing.Point(150, 50)
        Me.CurrentStoreBrand.Name = "CurrentStoreBrand"
        Me.CurrentStoreBrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CurrentStoreBrand.Size = New System.Drawing.Size(382, 17)
        Me.CurrentStoreBrand.StylePriority.UseBorderColor = False
        Me.CurrentStoreBrand.StylePriority.UseBorders = False
        Me.CurrentStoreBrand.StylePriority.UseFont = False
        Me.CurrentStoreBrand.StylePriority.UseTextAlignment = False
        Me.CurrentStoreBrand.Text = "Contoso Mills(Apparel Division)"
        Me.CurrentStoreBrand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCurrentCustomer
        '
        Me.lblCurrentCustomer.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblCurrentCustomer.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblCurrentCustomer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentCustomer.Location = New System.Drawing.Point(150, 83)
        Me.lblCurrentCustomer.Multiline = True
        Me.lblCurrentCustomer.Name = "lblCurrentCustomer"
        Me.lblCurrentCustomer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCurrentCustomer.Size = New System.Drawing.Size(382, 28)
        Me.lblCurrentCustomer.StylePriority.UseBorderColor = False
        Me.lblCurrentCustomer.StylePriority.UseBorders = False
        Me.lblCurrentCustomer.StylePriority.UseFont = False
        Me.lblCurrentCustomer.StylePriority.UseTextAlignment = False
        Me.lblCurrentCustomer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellMode
        '
        Me.CellMode.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellMode.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellMode.Location = New System.Drawing.Point(533, 0)
        Me.CellMode.Multiline = True
        Me.CellMode.Name = "CellMode"
        Me.CellMode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellMode.Size = New System.Drawing.Size(233, 67)
        Me.CellMode.StylePriority.UseBorderColor = False
        Me.CellMode.StylePriority.UseBorders = False
        Me.CellMode.StylePriority.UseFont = False
        Me.CellMode.StylePriority.UseTextAlignment = False
        Me.CellMode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCurrentCustDetails1
        '
        Me.lblCurrentCustDetails1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblCurrentCustDetails1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblCurrentCustDetails1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentCustDetails1.Location = New System.Drawing.Point(533, 67)
        Me.lblCurrentCustDetails1.Multiline = True
        Me.lblCurrentCustDetails1.Name = "lblCurrentCustDetails1"
        Me.lblCurrentCustDetails1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCurrentCustDetails1.Size = New System.Drawing.Size(233, 46)
        Me.lblCurrentCustDetails1.StylePriority.UseBorderColor = False
        Me.lblCurrentCustDetails1.StylePriority.UseBorders = False
        Me.lblCurrentCustDetails1.StylePriority.UseFont = False
        Me.lblCurrentCustDetails1.StylePriority.UseTextAlignment = False
        Me.lblCurrentCustDetails1.Text = "Phone No.:01234 - 555010,555011" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fax No.:     01234 - 555020" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ema" & _
            "il : office@contoso.example"
        Me.lblCurrentCustDetails1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(274, 23)
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(274, 23)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(274, 20)
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Dispatch Through Vehicle Number."
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(274, 20)
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellTransport, Me.XrLabel19})
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(274, 20)
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTransport
        '
        Me.cellTransport.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellTransport.Location = New System.Drawing.Point(116, 0)
        Me.cellTransport.Name = "cellTransport"
        Me.cellTransport.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTransport.Size = New System.Drawing.Size(133, 18)
        Me.cellTransport.StylePriority.UseBorders = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(107, 18)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.Text = "Mode Of Transport:"
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(274, 20)
        '
        'CelldateAndtime1
        '
        Me.CelldateAndtime1.Location = New System.Drawing.Point(0, 0)
        Me.CelldateAndtime1.Name = "CelldateAndtime1"
        Me.CelldateAndtime1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CelldateAndtime1.Size = New System.Drawing.Size(274, 20)
        Me.CelldateAndtime1.StylePriority.UseTextAlignment = False
        Me.CelldateAndtime1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CelldateAndtime1})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(274, 20)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(274, 20)
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Date & Time Of Removal Of Goods"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(274, 20)
        '
        'CellDateAndTime
        '
        Me.CellDateAndTime.Location = New System.Drawing.Point(0, 0)
        Me.CellDateAndTime.Name = "CellDateAndTime"
        Me.CellDateAndTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDateAndTime.Size = New System.Drawing.Size(274, 20)
        Me.CellDateAndTime.StylePriority.UseTextAlignment = False
        Me.CellDateAndTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDateAndTime})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(274, 20)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(274, 20)
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "Date & Time Of Preparation Of Invoice"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(274, 20)
        '
        'XrTable1
        '
        Me.XrTable1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.Location = New System.Drawing.Point(259, 112)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow6, Me.XrTableRow5, Me.XrTableRow7})
        Me.XrTable1.Size = New System.Drawing.Size(274, 143)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'lblCurrentCustDetails2
        '
        Me.lblCurrentCustDetails2.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblCurrentCustDetails2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblCurrentCustDetails2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentCustDetails2.Location = New System.Drawing.Point(533, 113)
        Me.lblCurrentCustDetails2.Multiline = True
        Me.lblCurrentCustDetails2.Name = "lblCurrentCustDetails2"
        Me.lblCurrentCustDetails2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCurrentCustDetails2.Size = New System.Drawing.Size(233, 143)
        Me.lblCurrentCustDetails2.StylePriority.UseBorderColor = False
        Me.lblCurrentCustDetails2.StylePriority.UseBorders = False
        Me.lblCurrentCustDetails2.StylePriority.UseFont = False
        Me.lblCurrentCustDetails2.StylePriority.UseTextAlignment = False
        Me.lblCurrentCustDetails2.Text = resources.GetString("lblCurrentCustDetails2.Text")
        Me.lblCurrentCustDetails2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellDesti
        '
        Me.cellDesti.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellDesti.Location = New System.Drawing.Point(575, 0)
        Me.cellDesti.Name = "cellDesti"
        Me.cellDesti.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDesti.Size = New System.Drawing.Size(191, 20)
        Me.cellDesti.StylePriority.UseBorders = False
        Me.cellDesti.StylePriority.UseTextAlignment = False
        Me.cellDesti.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDest
        '
        Me.CellDest.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellDest.Location = New System.Drawing.Point(383, 0)
        Me.CellDest.Name = "CellDest"
        Me.CellDest.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDest.Size = New System.Drawing.Size(192, 20)
        Me.CellDest.StylePriority.UseBorders = False
        Me.CellDest.StylePriority.UseTextAlignment = False
        Me.CellDest.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellOrderNo
        '
        Me.CellOrderNo.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellOrderNo.Location = New System.Drawing.Point(160, 0)
        Me.CellOrderNo.Name = "CellOrderNo"
        Me.CellOrderNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellOrderNo.Size = New System.Drawing.Size(223, 20)
        Me.CellOrderNo.StylePriority.UseBorders = False
        Me.CellOrderNo.StylePriority.UseTextAlignment = False
        Me.CellOrderNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellOrderNoDate
        '
        Me.CellOrderNoDate.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.CellOrderNoDate.Location = New System.Drawing.Point(0, 0)
        Me.CellOrderNoDate.Name = "CellOrderNoDate"
        Me.CellOrderNoDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellOrderNoDate.Size = New System.Drawing.Size(160, 20)
        Me.CellOrderNoDate.StylePriority.UseBorders = False
        Me.CellOrderNoDate.StylePriority.UseTextAlignment = False
        Me.CellOrderNoDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellOrderNoDate, Me.CellOrderNo, Me.CellDest, Me.cellDesti})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(766, 20)
        '
        'cellBank
        '
        Me.cellBank.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellBank.Location = New System.Drawing.Point(575, 0)
        Me.cellBank.Name = "cellBank"
        Me.cellBank.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBank.Size = New System.Drawing.Size(191, 20)
        Me.cellBank.StylePriority.UseBorders = False
        Me.cellBank.StylePriority.UseTextAlignment = False
        Me.cellBank.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellBankPlace
        '
        Me.CellBankPlace.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellBankPlace.Location = New System.Drawing.Point(383, 0)
        Me.CellBankPlace.Name = "CellBankPlace"
        Me.CellBankPlace.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellBankPlace.Size = New System.Drawing.Size(192, 20)
        Me.CellBankPlace.StylePriority.UseBorders = False
        Me.CellBankPlace.StylePriority.UseTextAlignment = False
        Me.CellBankPlace.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDoc
        '
        Me.CellDoc.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellDoc.Location = New System.Drawing.Point(160, 0)
        Me.CellDoc.Name = "CellDoc"
        Me.CellDoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDoc.Size = New System.Drawing.Size(223, 20)
        Me.CellDoc.StylePriority.UseBorders = False
        Me.CellDoc.StylePriority.UseTextAlignment = False
        Me.CellDoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDocThrough
        '
        Me.CellDocThrough.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.CellDocThrough.Location = New System.Drawing.Point(0, 0)
        Me.CellDocThrough.Name = "CellDocThrough"
        Me.CellDocThrough.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDocThrough.Size = New System.Drawing.Size(160, 20)
        Me.CellDocThrough.StylePriority.UseBorders = False
        Me.CellDocThrough.StylePriority.UseTextAlignment = False
        Me.CellDocThrough.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDocThrough, Me.CellDoc, Me.CellBankPlace, Me.cellBank})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(766, 20)
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.Location = New System.Drawing.Point(0, 256)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow30})
        Me.XrTable3.Size = New System.Drawing.Size(766, 60)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellAgentName, Me.cellAgent, Me.cellTransportName, Me.cellTP})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Size = New System.Drawing.Size(766, 20)
        '
        'CellAgentName
        '
        Me.CellAgentName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellAgentName.Location = New System.Drawing.Point(0, 0)
        Me.CellAgentName.Name = "CellAgentName"
        Me.CellAgentName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAgentName.Size = New System.Drawing.Size(160, 20)
        Me.CellAgentName.StylePriority.UseBorders = False
        Me.CellAgentName.StylePriority.UseTextAlignment = False
        Me.CellAgentName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellAgent
        '
        Me.cellAgent.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellAgent.Location = New System.Drawing.Point(160, 0)
        Me.cellAgent.Name = "cellAgent"
        Me.cellAgent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAgent.Size = New System.Drawing.Size(223, 20)
        Me.cellAgent.StylePriority.UseBorders = False
        Me.cellAgent.StylePriority.UseTextAlignment = False
        Me.cellAgent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTransportName
        '
        Me.cellTransportName.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellTransportName.Location = New System.Drawing.Point(383, 0)
        Me.cellTransportName.Name = "cellTransportName"
        Me.cellTransportName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTransportName.Size = New System.Drawing.Size(192, 20)
    End Sub

End Class

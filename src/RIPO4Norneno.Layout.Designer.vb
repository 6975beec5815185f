Partial Class RIPO4Norneno
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RIPO4Norneno))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblProductDetail = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSno = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDescCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellSize = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellColor = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTdesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblCusTin = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCusTin = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblCusTin = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCAddCitPin = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCusAdd3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerAdd2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMblNum = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAddress1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInvoiceNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellDaName = New DevExpress.XtraReports.UI.XRLabel
        Me.cellDaAdd1 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellDaAdd2 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellDaAdd3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblEmailId = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellLogo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellStoreBrand = New DevExpress.XtraReports.UI.XRLabel
        Me.pbxSLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblStoreAdd = New DevExpress.XtraReports.UI.XRLabel
        Me.cellStrBrName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBillCopy = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeading = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.PbxLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCstColon = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTinColon = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCstTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTinTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBranch = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTax = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCST = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTin = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBreakUp = New DevExpress.XtraReports.UI.XRLabel
        Me.cellTotalAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Discount = New DevExpress.XtraReports.UI.XRLabel
        Me.cellTotalVAT = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGross = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellmrptotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellROD = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.celllblto = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellRemarks = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblRemarks = New DevExpress.XtraReports.UI.XRRichText
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTerms = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblSysGenInvoice = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblProductDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblCusTin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRemarks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(796, 20)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(796, 20)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblProductDetail})
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(796, 20)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "XrTableCell4"
        '
        'tblProductDetail
        '
        Me.tblProductDetail.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.tblProductDetail.Location = New System.Drawing.Point(0, 0)
        Me.tblProductDetail.Name = "tblProductDetail"
        Me.tblProductDetail.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.tblProductDetail.Size = New System.Drawing.Size(796, 20)
        Me.tblProductDetail.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSno, Me.cellDescCode, Me.cellSize, Me.cellColor, Me.cellQty, Me.cellRate, Me.cellTdesc, Me.cellAmt})
        Me.XrTableRow6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(796, 20)
        Me.XrTableRow6.StylePriority.UseFont = False
        '
        'cellSno
        '
        Me.cellSno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSno.Location = New System.Drawing.Point(0, 0)
        Me.cellSno.Name = "cellSno"
        Me.cellSno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSno.Size = New System.Drawing.Size(92, 20)
        Me.cellSno.StylePriority.UseBorders = False
        Me.cellSno.StylePriority.UseFont = False
        Me.cellSno.StylePriority.UseTextAlignment = False
        Me.cellSno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDescCode
        '
        Me.cellDescCode.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellDescCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDescCode.Location = New System.Drawing.Point(92, 0)
        Me.cellDescCode.Name = "cellDescCode"
        Me.cellDescCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDescCode.Size = New System.Drawing.Size(213, 20)
        Me.cellDescCode.StylePriority.UseBorders = False
        Me.cellDescCode.StylePriority.UseFont = False
        Me.cellDescCode.StylePriority.UseTextAlignment = False
        Me.cellDescCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellSize
        '
        Me.cellSize.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSize.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSize.Location = New System.Drawing.Point(305, 0)
        Me.cellSize.Name = "cellSize"
        Me.cellSize.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSize.Size = New System.Drawing.Size(63, 20)
        Me.cellSize.StylePriority.UseBorders = False
        Me.cellSize.StylePriority.UseFont = False
        Me.cellSize.StylePriority.UseTextAlignment = False
        Me.cellSize.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellColor
        '
        Me.cellColor.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellColor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellColor.Location = New System.Drawing.Point(368, 0)
        Me.cellColor.Name = "cellColor"
        Me.cellColor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellColor.Size = New System.Drawing.Size(139, 20)
        Me.cellColor.StylePriority.UseBorders = False
        Me.cellColor.StylePriority.UseFont = False
        Me.cellColor.StylePriority.UseTextAlignment = False
        Me.cellColor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQty.Location = New System.Drawing.Point(507, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(56, 20)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellRate
        '
        Me.cellRate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRate.Location = New System.Drawing.Point(563, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(70, 20)
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseFont = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTdesc
        '
        Me.cellTdesc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTdesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTdesc.Location = New System.Drawing.Point(633, 0)
        Me.cellTdesc.Name = "cellTdesc"
        Me.cellTdesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTdesc.Size = New System.Drawing.Size(77, 20)
        Me.cellTdesc.StylePriority.UseBorders = False
        Me.cellTdesc.StylePriority.UseFont = False
        Me.cellTdesc.StylePriority.UseTextAlignment = False
        Me.cellTdesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellAmt
        '
        Me.cellAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAmt.Location = New System.Drawing.Point(710, 0)
        Me.cellAmt.Name = "cellAmt"
        Me.cellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmt.Size = New System.Drawing.Size(86, 20)
        Me.cellAmt.StylePriority.UseBorders = False
        Me.cellAmt.StylePriority.UseFont = False
        Me.cellAmt.StylePriority.UseTextAlignment = False
        Me.cellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11, Me.XrTable2, Me.XrTable1})
        Me.ReportHeader.Height = 335
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable11
        '
        Me.XrTable11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable11.Location = New System.Drawing.Point(0, 311)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable11.Size = New System.Drawing.Size(796, 24)
        Me.XrTable11.StylePriority.UseBorders = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(796, 24)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(796, 24)
        '
        'XrTable12
        '
        Me.XrTable12.BackColor = System.Drawing.Color.LightGray
        Me.XrTable12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable12.Location = New System.Drawing.Point(0, 0)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.XrTable12.Size = New System.Drawing.Size(796, 25)
        Me.XrTable12.StylePriority.UseBackColor = False
        Me.XrTable12.StylePriority.UseBorders = False
        Me.XrTable12.StylePriority.UseFont = False
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell6, Me.XrTableCell14, Me.XrTableCell10, Me.XrTableCell19, Me.XrTableCell22, Me.XrTableCell11})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(796, 25)
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(92, 25)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "ArticleNo."
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrTableCell9.Location = New System.Drawing.Point(92, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(213, 25)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Product Description"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell6.Location = New System.Drawing.Point(305, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(63, 25)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Size"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell14.Location = New System.Drawing.Point(368, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(139, 25)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "Color"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell10.Location = New System.Drawing.Point(507, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(56, 25)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Qty"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell19.Location = New System.Drawing.Point(563, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(70, 25)
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "MRP"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell22.Location = New System.Drawing.Point(633, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(77, 25)
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "Tax%"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrTableCell11.Location = New System.Drawing.Point(710, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(86, 25)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Amount "
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 153)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(796, 158)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell5})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(796, 158)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblCusTin, Me.lblCAddCitPin, Me.lblCusAdd3, Me.XrLabel26, Me.XrLabel25, Me.XrLabel24, Me.lblCustomerAdd2, Me.lblMblNum, Me.lblAddress1, Me.lblCustomerName, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(442, 158)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = "XrTableCell1"
        '
        'tblCusTin
        '
        Me.tblCusTin.Location = New System.Drawing.Point(8, 123)
        Me.tblCusTin.Name = "tblCusTin"
        Me.tblCusTin.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.tblCusTin.Size = New System.Drawing.Size(428, 25)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCusTin})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(428, 25)
        '
        'cellCusTin
        '
        Me.cellCusTin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCusTin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCusTin, Me.XrLabel15, Me.XrLabel14})
        Me.cellCusTin.Location = New System.Drawing.Point(0, 0)
        Me.cellCusTin.Name = "cellCusTin"
        Me.cellCusTin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCusTin.Size = New System.Drawing.Size(428, 25)
        Me.cellCusTin.StylePriority.UseBorders = False
        '
        'lblCusTin
        '
        Me.lblCusTin.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCusTin.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCusTin.Location = New System.Drawing.Point(136, 3)
        Me.lblCusTin.Name = "lblCusTin"
        Me.lblCusTin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusTin.Size = New System.Drawing.Size(290, 17)
        Me.lblCusTin.StylePriority.UseBorders = False
        Me.lblCusTin.StylePriority.UseFont = False
        Me.lblCusTin.StylePriority.UseTextAlignment = False
        Me.lblCusTin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel15.Location = New System.Drawing.Point(125, 3)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(8, 17)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = ":"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.Location = New System.Drawing.Point(0, 3)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(100, 17)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.Text = "Tin No"
        '
        'lblCAddCitPin
        '
        Me.lblCAddCitPin.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCAddCitPin.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCAddCitPin.Location = New System.Drawing.Point(141, 89)
        Me.lblCAddCitPin.Name = "lblCAddCitPin"
        Me.lblCAddCitPin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCAddCitPin.Size = New System.Drawing.Size(293, 17)
        Me.lblCAddCitPin.StylePriority.UseBorders = False
        Me.lblCAddCitPin.StylePriority.UseFont = False
        Me.lblCAddCitPin.StylePriority.UseTextAlignment = False
        Me.lblCAddCitPin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCusAdd3
        '
        Me.lblCusAdd3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCusAdd3.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCusAdd3.Location = New System.Drawing.Point(141, 72)
        Me.lblCusAdd3.Name = "lblCusAdd3"
        Me.lblCusAdd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusAdd3.Size = New System.Drawing.Size(293, 17)
        Me.lblCusAdd3.StylePriority.UseBorders = False
        Me.lblCusAdd3.StylePriority.UseFont = False
        Me.lblCusAdd3.StylePriority.UseTextAlignment = False
        Me.lblCusAdd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel26.Location = New System.Drawing.Point(133, 105)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.Size = New System.Drawing.Size(8, 17)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = ":"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel25.Location = New System.Drawing.Point(133, 38)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(8, 17)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = ":"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel24.Location = New System.Drawing.Point(133, 3)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(8, 17)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = ":"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCustomerAdd2
        '
        Me.lblCustomerAdd2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCustomerAdd2.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCustomerAdd2.Location = New System.Drawing.Point(141, 55)
        Me.lblCustomerAdd2.Name = "lblCustomerAdd2"
        Me.lblCustomerAdd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerAdd2.Size = New System.Drawing.Size(293, 17)
        Me.lblCustomerAdd2.StylePriority.UseBorders = False
        Me.lblCustomerAdd2.StylePriority.UseFont = False
        Me.lblCustomerAdd2.StylePriority.UseTextAlignment = False
        Me.lblCustomerAdd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMblNum
        '
        Me.lblMblNum.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblMblNum.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblMblNum.Location = New System.Drawing.Point(141, 106)
        Me.lblMblNum.Multiline = True
        Me.lblMblNum.Name = "lblMblNum"
        Me.lblMblNum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMblNum.Size = New System.Drawing.Size(293, 17)
        Me.lblMblNum.StylePriority.UseBorders = False
        Me.lblMblNum.StylePriority.UseFont = False
        Me.lblMblNum.StylePriority.UseTextAlignment = False
        Me.lblMblNum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAddress1
        '
        Me.lblAddress1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblAddress1.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblAddress1.Location = New System.Drawing.Point(141, 38)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAddress1.Size = New System.Drawing.Size(293, 17)
        Me.lblAddress1.StylePriority.UseBorders = False
        Me.lblAddress1.StylePriority.UseFont = False
        Me.lblAddress1.StylePriority.UseTextAlignment = False
        Me.lblAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCustomerName.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCustomerName.Location = New System.Drawing.Point(141, 3)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerName.Size = New System.Drawing.Size(293, 17)
        Me.lblCustomerName.StylePriority.UseBorders = False
        Me.lblCustomerName.StylePriority.UseFont = False
        Me.lblCustomerName.StylePriority.UseTextAlignment = False
        Me.lblCustomerName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel5.Location = New System.Drawing.Point(8, 106)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(125, 17)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Mobile / LandLine"
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel4.Location = New System.Drawing.Point(8, 38)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(75, 17)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Address"
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel3.Location = New System.Drawing.Point(8, 3)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(125, 17)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "CustomerName"
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.lblDate, Me.XrLabel9, Me.lblInvoiceNo, Me.XrLabel28, Me.cellDaName, Me.cellDaAdd1, Me.cellDaAdd2, Me.cellDaAdd3, Me.XrLabel29, Me.XrLabel30, Me.XrLabel31, Me.XrLabel1, Me.lblEmailId})
        Me.XrTableCell5.Location = New System.Drawing.Point(442, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(354, 158)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "XrTableCell5"
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel6.Location = New System.Drawing.Point(2, 30)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(65, 17)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "IPO No  "
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDate.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblDate.Location = New System.Drawing.Point(105, 47)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.Size = New System.Drawing.Size(76, 17)
        Me.lblDate.StylePriority.UseBorders = False
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel9.Location = New System.Drawing.Point(2, 47)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(75, 17)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "IPO Date        "
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblInvoiceNo.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblInvoiceNo.Location = New System.Drawing.Point(105, 30)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvoiceNo.Size = New System.Drawing.Size(76, 15)
        Me.lblInvoiceNo.StylePriority.UseBorders = False
        Me.lblInvoiceNo.StylePriority.UseFont = False
        Me.lblInvoiceNo.StylePriority.UseTextAlignment = False
        Me.lblInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel28.Location = New System.Drawing.Point(2, 64)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.Size = New System.Drawing.Size(94, 17)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.Text = "Delivery Address"
        '
        'cellDaName
        '
        Me.cellDaName.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellDaName.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.cellDaName.Location = New System.Drawing.Point(105, 64)
        Me.cellDaName.Name = "cellDaName"
        Me.cellDaName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDaName.Size = New System.Drawing.Size(248, 17)
        Me.cellDaName.StylePriority.UseBorders = False
        Me.cellDaName.StylePriority.UseFont = False
        Me.cellDaName.StylePriority.UseTextAlignment = False
        Me.cellDaName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDaAdd1
        '
        Me.cellDaAdd1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellDaAdd1.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.cellDaAdd1.Location = New System.Drawing.Point(2, 81)
        Me.cellDaAdd1.Name = "cellDaAdd1"
        Me.cellDaAdd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDaAdd1.Size = New System.Drawing.Size(350, 17)
        Me.cellDaAdd1.StylePriority.UseBorders = False
        Me.cellDaAdd1.StylePriority.UseFont = False
        Me.cellDaAdd1.StylePriority.UseTextAlignment = False
        Me.cellDaAdd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDaAdd2
        '
        Me.cellDaAdd2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellDaAdd2.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.cellDaAdd2.Location = New System.Drawing.Point(2, 98)
        Me.cellDaAdd2.Name = "cellDaAdd2"
        Me.cellDaAdd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDaAdd2.Size = New System.Drawing.Size(350, 17)
        Me.cellDaAdd2.StylePriority.UseBorders = False
        Me.cellDaAdd2.StylePriority.UseFont = False
        Me.cellDaAdd2.StylePriority.UseTextAlignment = False
        Me.cellDaAdd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDaAdd3
        '
        Me.cellDaAdd3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellDaAdd3.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.cellDaAdd3.Location = New System.Drawing.Point(2, 115)
        Me.cellDaAdd3.Name = "cellDaAdd3"
        Me.cellDaAdd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDaAdd3.Size = New System.Drawing.Size(350, 17)
        Me.cellDaAdd3.StylePriority.UseBorders = False
        Me.cellDaAdd3.StylePriority.UseFont = False
        Me.cellDaAdd3.StylePriority.UseTextAlignment = False
        Me.cellDaAdd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel29.Location = New System.Drawing.Point(97, 47)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = ":"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel30.Location = New System.Drawing.Point(97, 30)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = ":"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel31.Location = New System.Drawing.Point(97, 64)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = ":"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Location = New System.Drawing.Point(2, 132)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(56, 17)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.Text = "EmailID :"
        '
        'lblEmailId
        '
        Me.lblEmailId.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblEmailId.Location = New System.Drawing.Point(58, 132)
        Me.lblEmailId.Name = "lblEmailId"
        Me.lblEmailId.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEmailId.Size = New System.Drawing.Size(292, 17)
        Me.lblEmailId.StylePriority.UseBorders = False
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 3)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(796, 150)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellLogo, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(796, 150)
        '
        'CellLogo
        '
        Me.CellLogo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellLogo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.CellStoreBrand, Me.pbxSLogo, Me.lblStoreAdd, Me.cellStrBrName})
        Me.CellLogo.Location = New System.Drawing.Point(0, 0)
        Me.CellLogo.Name = "CellLogo"
        Me.CellLogo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellLogo.Size = New System.Drawing.Size(339, 150)
        Me.CellLogo.StylePriority.UseBorders = False
        '
        'CellStoreBrand
        '
        Me.CellStoreBrand.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellStoreBrand.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellStoreBrand.Location = New System.Drawing.Point(2, 50)
        Me.CellStoreBrand.Name = "CellStoreBrand"
        Me.CellStoreBrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellStoreBrand.Size = New System.Drawing.Size(324, 25)
        Me.CellStoreBrand.StylePriority.UseBorders = False
        Me.CellStoreBrand.StylePriority.UseFont = False
        Me.CellStoreBrand.StylePriority.UseTextAlignment = False
        Me.CellStoreBrand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'pbxSLogo
        '
        Me.pbxSLogo.BorderColor = System.Drawing.SystemColors.ControlText
        Me.pbxSLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pbxSLogo.Location = New System.Drawing.Point(8, 8)
        Me.pbxSLogo.Name = "pbxSLogo"
        Me.pbxSLogo.Size = New System.Drawing.Size(330, 33)
        Me.pbxSLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        Me.pbxSLogo.StylePriority.UseBorderColor = False
        Me.pbxSLogo.StylePriority.UseBorders = False
        '
        'lblStoreAdd
        '
        Me.lblStoreAdd.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreAdd.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblStoreAdd.Location = New System.Drawing.Point(3, 96)
        Me.lblStoreAdd.Multiline = True
        Me.lblStoreAdd.Name = "lblStoreAdd"
        Me.lblStoreAdd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreAdd.Size = New System.Drawing.Size(330, 50)
        Me.lblStoreAdd.StylePriority.UseBorders = False
        Me.lblStoreAdd.StylePriority.UseFont = False
        Me.lblStoreAdd.StylePriority.UseTextAlignment = False
        Me.lblStoreAdd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellStrBrName
        '
        Me.cellStrBrName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStrBrName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStrBrName.Location = New System.Drawing.Point(3, 75)
        Me.cellStrBrName.Name = "cellStrBrName"
        Me.cellStrBrName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStrBrName.Size = New System.Drawing.Size(330, 21)
        Me.cellStrBrName.StylePriority.UseBorders = False
        Me.cellStrBrName.StylePriority.UseFont = False
        Me.cellStrBrName.StylePriority.UseTextAlignment = False
        Me.cellStrBrName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellBillCopy, Me.lblHeading})
        Me.XrTableCell2.Location = New System.Drawing.Point(339, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(166, 150)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellBillCopy
        '
        Me.cellBillCopy.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellBillCopy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBillCopy.Location = New System.Drawing.Point(10, 75)
        Me.cellBillCopy.Name = "cellBillCopy"
        Me.cellBillCopy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBillCopy.Size = New System.Drawing.Size(142, 17)
        Me.cellBillCopy.StylePriority.UseBorders = False
        Me.cellBillCopy.StylePriority.UseFont = False
        Me.cellBillCopy.StylePriority.UseTextAlignment = False
        Me.cellBillCopy.Text = "DUPLICATE BILL"
        Me.cellBillCopy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cellBillCopy.Visible = False
        '
        'lblHeading
        '
        Me.lblHeading.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblHeading.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.Location = New System.Drawing.Point(1, 15)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeading.Size = New System.Drawing.Size(164, 42)
        Me.lblHeading.StylePriority.UseBorders = False
        Me.lblHeading.StylePriority.UseFont = False
        Me.lblHeading.StylePriority.UseTextAlignment = False
        Me.lblHeading.Text = "TAX INVOICE"
        Me.lblHeading.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.PbxLogo, Me.XrLabel21, Me.lblCstColon, Me.lblTinColon, Me.lblCstTitle, Me.lblTinTitle, Me.lblBranch, Me.XrLabel2, Me.lblTax, Me.lblCST, Me.lblTin})
        Me.XrTableCell3.Location = New System.Drawing.Point(505, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(291, 150)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "XrTableCell3"
        '
        'PbxLogo
        '
        Me.PbxLogo.BorderColor = System.Drawing.SystemColors.ControlText
        Me.PbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PbxLogo.Location = New System.Drawing.Point(0, 2)
        Me.PbxLogo.Name = "PbxLogo"
        Me.PbxLogo.Size = New System.Drawing.Size(286, 72)
        Me.PbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        Me.PbxLogo.StylePriority.UseBorderColor = False
        Me.PbxLogo.StylePriority.UseBorders = False
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel21.Location = New System.Drawing.Point(47, 130)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = ":"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCstColon
        '
        Me.lblCstColon.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCstColon.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCstColon.Location = New System.Drawing.Point(47, 97)
        Me.lblCstColon.Name = "lblCstColon"
        Me.lblCstColon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCstColon.Size = New System.Drawing.Size(8, 16)
        Me.lblCstColon.StylePriority.UseBorders = False
        Me.lblCstColon.StylePriority.UseFont = False
        Me.lblCstColon.StylePriority.UseTextAlignment = False
        Me.lblCstColon.Text = ":"
        Me.lblCstColon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTinColon
        '
        Me.lblTinColon.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTinColon.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblTinColon.Location = New System.Drawing.Point(47, 79)
        Me.lblTinColon.Name = "lblTinColon"
        Me.lblTinColon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTinColon.Size = New System.Drawing.Size(8, 17)
        Me.lblTinColon.StylePriority.UseBorders = False
        Me.lblTinColon.StylePriority.UseFont = False
        Me.lblTinColon.StylePriority.UseTextAlignment = False
        Me.lblTinColon.Text = ":"
        Me.lblTinColon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCstTitle
        '
        Me.lblCstTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCstTitle.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCstTitle.Location = New System.Drawing.Point(0, 96)
        Me.lblCstTitle.Name = "lblCstTitle"
        Me.lblCstTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCstTitle.Size = New System.Drawing.Size(44, 17)
        Me.lblCstTitle.StylePriority.UseBorders = False
        Me.lblCstTitle.StylePriority.UseFont = False
        Me.lblCstTitle.StylePriority.UseTextAlignment = False
        Me.lblCstTitle.Text = "CST"
        Me.lblCstTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTinTitle
        '
        Me.lblTinTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTinTitle.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblTinTitle.Location = New System.Drawing.Point(0, 79)
        Me.lblTinTitle.Name = "lblTinTitle"
        Me.lblTinTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTinTitle.Size = New System.Drawing.Size(44, 17)
        Me.lblTinTitle.StylePriority.UseBorders = False
        Me.lblTinTitle.StylePriority.UseFont = False
        Me.lblTinTitle.StylePriority.UseTextAlignment = False
        Me.lblTinTitle.Text = "TIN"
        Me.lblTinTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBranch
        '
        Me.lblBranch.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblBranch.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblBranch.Location = New System.Drawing.Point(58, 130)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBranch.Size = New System.Drawing.Size(229, 17)
        Me.lblBranch.StylePriority.UseBorders = False
        Me.lblBranch.StylePriority.UseFont = False
        Me.lblBranch.StylePriority.UseTextAlignment = False
        Me.lblBranch.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel2.Location = New System.Drawing.Point(0, 130)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(44, 17)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Branch "
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTax
        '
        Me.lblTax.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTax.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblTax.Location = New System.Drawing.Point(0, 114)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTax.Size = New System.Drawing.Size(286, 16)
        Me.lblTax.StylePriority.UseBorders = False
        Me.lblTax.StylePriority.UseFont = False
        Me.lblTax.StylePriority.UseTextAlignment = False
        Me.lblTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCST
        '
        Me.lblCST.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCST.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCST.Location = New System.Drawing.Point(58, 96)
        Me.lblCST.Name = "lblCST"
        Me.lblCST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCST.Size = New System.Drawing.Size(229, 17)
        Me.lblCST.StylePriority.UseBorders = False
        Me.lblCST.StylePriority.UseFont = False
        Me.lblCST.StylePriority.UseTextAlignment = False
        Me.lblCST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTin
        '
        Me.lblTin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTin.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblTin.Location = New System.Drawing.Point(58, 79)
        Me.lblTin.Name = "lblTin"
        Me.lblTin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTin.Size = New System.Drawing.Size(229, 17)
        Me.lblTin.StylePriority.UseBorders = False
        Me.lblTin.StylePriority.UseFont = False
        Me.lblTin.StylePriority.UseTextAlignment = False
        Me.lblTin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5, Me.XrTable10})
        Me.ReportFooter.Height = 253
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable5.Size = New System.Drawing.Size(796, 83)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(796, 83)
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.XrTableCell15.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(796, 83)
        '
        'XrTable6
        '
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow14, Me.XrTableRow10, Me.XrTableRow11})
        Me.XrTable6.Size = New System.Drawing.Size(796, 80)
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.cellTotalAmt})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(796, 20)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.lblBreakUp})
        Me.XrTableCell18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(710, 20)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel8.BorderWidth = 1
        Me.XrLabel8.Location = New System.Drawing.Point(633, 0)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(57, 17)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseBorderWidth = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Total"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblBreakUp
        '
        Me.lblBreakUp.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblBreakUp.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBreakUp.Location = New System.Drawing.Point(0, 0)
        Me.lblBreakUp.Name = "lblBreakUp"
        Me.lblBreakUp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBreakUp.Size = New System.Drawing.Size(633, 19)
        Me.lblBreakUp.StylePriority.UseBorders = False
        Me.lblBreakUp.StylePriority.UseFont = False
        Me.lblBreakUp.StylePriority.UseTextAlignment = False
        Me.lblBreakUp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTotalAmt
        '
        Me.cellTotalAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalAmt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalAmt.Location = New System.Drawing.Point(710, 0)
        Me.cellTotalAmt.Name = "cellTotalAmt"
        Me.cellTotalAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmt.Size = New System.Drawing.Size(86, 20)
        Me.cellTotalAmt.StylePriority.UseBorders = False
        Me.cellTotalAmt.StylePriority.UseFont = False
        Me.cellTotalAmt.StylePriority.UseTextAlignment = False
        Me.cellTotalAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell20, Me.cellTotalVAT})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(796, 20)
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(33, 20)
        Me.XrTableCell16.StylePriority.UseBorders = False
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Discount})
        Me.XrTableCell20.Font = New System.Drawing.Font("Tahoma", 9.725!)
        Me.XrTableCell20.Location = New System.Drawing.Point(33, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(677, 20)
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Discount
        '
        Me.Discount.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.Discount.Location = New System.Drawing.Point(558, 0)
        Me.Discount.Name = "Discount"
        Me.Discount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Discount.Size = New System.Drawing.Size(100, 16)
        Me.Discount.StylePriority.UseBorders = False
        Me.Discount.StylePriority.UseTextAlignment = False
        Me.Discount.Text = "Total VAT"
        Me.Discount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalVAT
        '
        Me.cellTotalVAT.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalVAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalVAT.Location = New System.Drawing.Point(710, 0)
        Me.cellTotalVAT.Name = "cellTotalVAT"
        Me.cellTotalVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalVAT.Size = New System.Drawing.Size(86, 20)
        Me.cellTotalVAT.StylePriority.UseBorders = False
        Me.cellTotalVAT.StylePriority.UseFont = False
        Me.cellTotalVAT.StylePriority.UseTextAlignment = False
        Me.cellTotalVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell26, Me.cellROD})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(796, 20)
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(33, 20)
        Me.XrTableCell25.StylePriority.UseBorders = False
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9, Me.XrLabel12})
        Me.XrTableCell26.Location = New System.Drawing.Point(33, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(677, 20)
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(0, 0)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21})
        Me.XrTable9.Size = New System.Drawing.Size(558, 23)
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.cellGross, Me.XrTableCell27, Me.cellmrptotal})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(558, 23)
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell28.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(309, 23)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.StylePriority.UseFont = False
        Me.XrTableCell28.Text = "Gross :"
        '
        'cellGross
        '
        Me.cellGross.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellGross.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cellGross.Location = New System.Drawing.Point(309, 0)
        Me.cellGross.Name = "cellGross"
        Me.cellGross.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGross.Size = New System.Drawing.Size(83, 23)
        Me.cellGross.StylePriority.UseBorders = False
        Me.cellGross.StylePriority.UseFont = False
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell27.Location = New System.Drawing.Point(392, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(83, 23)
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "MRP-Total :"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellmrptotal
        '
        Me.cellmrptotal.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellmrptotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cellmrptotal.Location = New System.Drawing.Point(475, 0)
        Me.cellmrptotal.Name = "cellmrptotal"
        Me.cellmrptotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellmrptotal.Size = New System.Drawing.Size(83, 23)
        Me.cellmrptotal.StylePriority.UseBorders = False
        Me.cellmrptotal.StylePriority.UseFont = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.Location = New System.Drawing.Point(558, 2)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(100, 17)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "ROD"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellROD
        '
        Me.cellROD.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellROD.Location = New System.Drawing.Point(710, 0)
        Me.cellROD.Name = "cellROD"
        Me.cellROD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellROD.Size = New System.Drawing.Size(86, 20)
        Me.cellROD.StylePriority.UseBorders = False
        Me.cellROD.StylePriority.UseTextAlignment = False
        Me.cellROD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.XrTableCell30, Me.cellTotal})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(796, 20)
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell29.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(33, 20)
        Me.XrTableCell29.StylePriority.UseBorders = False
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.XrTableCell30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell30.Location = New System.Drawing.Point(33, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(677, 20)
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(6, 2)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17})
        Me.XrTable3.Size = New System.Drawing.Size(653, 15)
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.celllblto, Me.XrTableCell24})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(653, 15)
        Me.XrTableRow17.StylePriority.UseBorders = False
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(61, 15)
        Me.XrTableCell17.Text = "E&O.E"
        '
        'celllblto
        '
        Me.celllblto.BorderWidth = 0
        Me.celllblto.Location = New System.Drawing.Point(61, 0)
        Me.celllblto.Name = "celllblto"
        Me.celllblto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celllblto.Size = New System.Drawing.Size(483, 15)
        Me.celllblto.StylePriority.UseBorderWidth = False
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Location = New System.Drawing.Point(544, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(109, 15)
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "TOTAL"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotal
        '
        Me.cellTotal.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotal.Location = New System.Drawing.Point(710, 0)
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotal.Size = New System.Drawing.Size(86, 20)
        Me.cellTotal.StylePriority.UseBorders = False
        Me.cellTotal.StylePriority.UseFont = False
        Me.cellTotal.StylePriority.UseTextAlignment = False
        Me.cellTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable10
        '
        Me.XrTable10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable10.Location = New System.Drawing.Point(0, 83)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow9, Me.XrTableRow20})
        Me.XrTable10.Size = New System.Drawing.Size(796, 158)
        Me.XrTable10.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(796, 36)
        Me.XrTableRow18.StylePriority.UseTextAlignment = False
        Me.XrTableRow18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAmtInWords, Me.XrLabel18, Me.XrLabel19})
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(796, 36)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "XrTableCell23"
        '
        'lblAmtInWords
        '
        Me.lblAmtInWords.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblAmtInWords.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblAmtInWords.Location = New System.Drawing.Point(58, 8)
        Me.lblAmtInWords.Name = "lblAmtInWords"
        Me.lblAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtInWords.Size = New System.Drawing.Size(400, 17)
        Me.lblAmtInWords.StylePriority.UseBorders = False
        Me.lblAmtInWords.StylePriority.UseFont = False
        Me.lblAmtInWords.StylePriority.UseTextAlignment = False
        Me.lblAmtInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel18.Location = New System.Drawing.Point(458, 9)
        Me.XrLabel18.Multiline = True
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(58, 17)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "from"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel19.Location = New System.Drawing.Point(9, 8)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(49, 17)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Rupees"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(796, 36)
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.lblName, Me.XrLabel22})
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(796, 36)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Text = "XrTableCell35"
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel20.Location = New System.Drawing.Point(450, 8)
        Me.XrLabel20.Multiline = True
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Size = New System.Drawing.Size(342, 17)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "towards Goods/Accesories/Service Charge"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblName
        '
        Me.lblName.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblName.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblName.Location = New System.Drawing.Point(50, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblName.Size = New System.Drawing.Size(400, 17)
        Me.lblName.StylePriority.UseBorders = False
        Me.lblName.StylePriority.UseFont = False
        Me.lblName.StylePriority.UseTextAlignment = False
        Me.lblName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel22.Location = New System.Drawing.Point(8, 8)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.Size = New System.Drawing.Size(42, 17)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "Mr./Ms"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellRemarks})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(796, 33)
        '
        'cellRemarks
        '
        Me.cellRemarks.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRemarks})
        Me.cellRemarks.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellRemarks.Location = New System.Drawing.Point(0, 0)
        Me.cellRemarks.Name = "cellRemarks"
        Me.cellRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRemarks.Size = New System.Drawing.Size(796, 33)
        '
        'lblRemarks
        '
        Me.lblRemarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRemarks.Location = New System.Drawing.Point(8, 3)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.SerializableRtfString = resources.GetString("lblRemarks.SerializableRtfString")
        Me.lblRemarks.Size = New System.Drawing.Size(783, 23)
        Me.lblRemarks.StylePriority.UseBorders = False
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTerms})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(796, 53)
        '
        'cellTerms
        '
        Me.cellTerms.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTerms.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSysGenInvoice, Me.lblTerms})
        Me.cellTerms.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellTerms.Location = New System.Drawing.Point(0, 0)
        Me.cellTerms.Multiline = True
        Me.cellTerms.Name = "cellTerms"
        Me.cellTerms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTerms.Size = New System.Drawing.Size(796, 53)
        Me.cellTerms.StylePriority.UseBorders = False
        Me.cellTerms.StylePriority.UseFont = False
        '
        'lblSysGenInvoice
        '
        Me.lblSysGenInvoice.BackColor = System.Drawing.Color.Transparent
        Me.lblSysGenInvoice.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSysGenInvoice.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblSysGenInvoice.Location = New System.Drawing.Point(2, 32)
        Me.lblSysGenInvoice.Multiline = True
        Me.lblSysGenInvoice.Name = "lblSysGenInvoice"
        Me.lblSysGenInvoice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSysGenInvoice.Size = New System.Drawing.Size(790, 19)
        Me.lblSysGenInvoice.StylePriority.UseBackColor = False
        Me.lblSysGenInvoice.StylePriority.UseBorders = False
        Me.lblSysGenInvoice.StylePriority.UseFont = False
        Me.lblSysGenInvoice.StylePriority.UseTextAlignment = False
        Me.lblSysGenInvoice.Text = "This is a system generated document no signature is required"
        Me.lblSysGenInvoice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblTerms
        '
        Me.lblTerms.BackColor = System.Drawing.Color.Transparent
        Me.lblTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTerms.CanShrink = True
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblTerms.Location = New System.Drawing.Point(2, 4)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(790, 19)
        Me.lblTerms.StylePriority.UseBackColor = False
        Me.lblTerms.StylePriority.UseBorders = False
        Me.lblTerms.StylePriority.UseFont = False
        '
        'RIPO4Norneno
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Margins = New System.Drawing.Printing.Margins(15, 15, 15, 0)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblProductDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblCusTin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRemarks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

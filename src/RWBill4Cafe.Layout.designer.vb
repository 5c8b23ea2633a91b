Partial Public Class RWBill4Cafe
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellProductCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellProductName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellpmrp = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnitDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.celltax = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellProdDisc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellStoreBrandName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellStoreAddress = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellHeader = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellDCNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellDeliveryNote = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMode = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellOrderNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellOrderDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellDespatch = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDesgination = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustomerName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCusAddress = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTerms = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellmrp = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.celltotItems = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotDisPer = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblsignfor = New DevExpress.XtraReports.UI.XRLabel
        Me.TableTaxDetails = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellTaxRate1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTaxAmt1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.celldiscount = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellrod = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellAmountInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDeclaration = New DevExpress.XtraReports.UI.XRLabel
        Me.Cellsign = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableTaxDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.Height = 23
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        Me.XrTable5.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable5.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable5.Size = New System.Drawing.Size(800, 23)
        Me.XrTable5.StylePriority.UseBorderColor = False
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellProductCode, Me.cellProductName, Me.cellpmrp, Me.cellQty, Me.cellUnitDesc, Me.celltax, Me.cellRate, Me.cellProdDisc, Me.cellAmount})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(800, 23)
        Me.XrTableRow9.StylePriority.UseBorderColor = False
        '
        'cellProductCode
        '
        Me.cellProductCode.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellProductCode.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellProductCode.CanGrow = False
        Me.cellProductCode.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellProductCode.Location = New System.Drawing.Point(0, 0)
        Me.cellProductCode.Multiline = True
        Me.cellProductCode.Name = "cellProductCode"
        Me.cellProductCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductCode.Size = New System.Drawing.Size(42, 23)
        Me.cellProductCode.StylePriority.UseBorderColor = False
        Me.cellProductCode.StylePriority.UseBorders = False
        Me.cellProductCode.StylePriority.UseFont = False
        Me.cellProductCode.StylePriority.UseTextAlignment = False
        Me.cellProductCode.Text = "Sl.No"
        Me.cellProductCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellProductName
        '
        Me.cellProductName.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellProductName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellProductName.CanGrow = False
        Me.cellProductName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellProductName.Location = New System.Drawing.Point(42, 0)
        Me.cellProductName.Multiline = True
        Me.cellProductName.Name = "cellProductName"
        Me.cellProductName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductName.Size = New System.Drawing.Size(225, 23)
        Me.cellProductName.StylePriority.UseBorderColor = False
        Me.cellProductName.StylePriority.UseBorders = False
        Me.cellProductName.StylePriority.UseFont = False
        Me.cellProductName.StylePriority.UseTextAlignment = False
        Me.cellProductName.Text = "Description of Goods"
        Me.cellProductName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellpmrp
        '
        Me.cellpmrp.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellpmrp.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellpmrp.CanGrow = False
        Me.cellpmrp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellpmrp.Location = New System.Drawing.Point(267, 0)
        Me.cellpmrp.Name = "cellpmrp"
        Me.cellpmrp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellpmrp.Size = New System.Drawing.Size(80, 23)
        Me.cellpmrp.StylePriority.UseBorderColor = False
        Me.cellpmrp.StylePriority.UseBorders = False
        Me.cellpmrp.StylePriority.UseFont = False
        '
        'cellQty
        '
        Me.cellQty.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellQty.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellQty.CanGrow = False
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellQty.Location = New System.Drawing.Point(347, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(69, 23)
        Me.cellQty.StylePriority.UseBorderColor = False
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.Text = "Qty"
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellUnitDesc
        '
        Me.cellUnitDesc.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellUnitDesc.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellUnitDesc.CanGrow = False
        Me.cellUnitDesc.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellUnitDesc.Location = New System.Drawing.Point(416, 0)
        Me.cellUnitDesc.Name = "cellUnitDesc"
        Me.cellUnitDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnitDesc.Size = New System.Drawing.Size(80, 23)
        Me.cellUnitDesc.StylePriority.UseBorderColor = False
        Me.cellUnitDesc.StylePriority.UseBorders = False
        Me.cellUnitDesc.StylePriority.UseFont = False
        Me.cellUnitDesc.Text = "cellUnitDesc"
        '
        'celltax
        '
        Me.celltax.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.celltax.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.celltax.CanGrow = False
        Me.celltax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celltax.Location = New System.Drawing.Point(496, 0)
        Me.celltax.Name = "celltax"
        Me.celltax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltax.Size = New System.Drawing.Size(85, 23)
        Me.celltax.StylePriority.UseBorderColor = False
        Me.celltax.StylePriority.UseBorders = False
        Me.celltax.StylePriority.UseFont = False
        '
        'cellRate
        '
        Me.cellRate.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellRate.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellRate.CanGrow = False
        Me.cellRate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellRate.Location = New System.Drawing.Point(581, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(80, 23)
        Me.cellRate.StylePriority.UseBorderColor = False
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseFont = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.Text = "Rate"
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellProdDisc
        '
        Me.cellProdDisc.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellProdDisc.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellProdDisc.CanGrow = False
        Me.cellProdDisc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellProdDisc.Location = New System.Drawing.Point(661, 0)
        Me.cellProdDisc.Name = "cellProdDisc"
        Me.cellProdDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProdDisc.Size = New System.Drawing.Size(59, 23)
        Me.cellProdDisc.StylePriority.UseBorderColor = False
        Me.cellProdDisc.StylePriority.UseBorders = False
        Me.cellProdDisc.StylePriority.UseFont = False
        Me.cellProdDisc.StylePriority.UseTextAlignment = False
        Me.cellProdDisc.Text = "cellProdDisc"
        Me.cellProdDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAmount.CanGrow = False
        Me.cellAmount.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellAmount.Location = New System.Drawing.Point(720, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(80, 23)
        Me.cellAmount.StylePriority.UseBorderColor = False
        Me.cellAmount.StylePriority.UseBorders = False
        Me.cellAmount.StylePriority.UseFont = False
        Me.cellAmount.StylePriority.UseTextAlignment = False
        Me.cellAmount.Text = "Amount"
        Me.cellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9, Me.XrTable1})
        Me.ReportHeader.Height = 400
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(0, 0)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18})
        Me.XrTable9.Size = New System.Drawing.Size(800, 83)
        '
        'XrTableRow18
        '
        Me.XrTableRow18.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell18})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(800, 83)
        Me.XrTableRow18.StylePriority.UseBorderColor = False
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Multiline = True
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(592, 83)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = vbTab & vbTab & vbTab & "RETAIL/TAX/CSTINVOICE"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1})
        Me.XrTableCell18.Location = New System.Drawing.Point(592, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(208, 83)
        Me.XrTableCell18.StylePriority.UseBorders = False
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPictureBox1.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrPictureBox1.Location = New System.Drawing.Point(5, 5)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Size = New System.Drawing.Size(202, 74)
        Me.XrPictureBox1.StylePriority.UseBorders = False
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 83)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow13})
        Me.XrTable1.Size = New System.Drawing.Size(800, 317)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.CellHeader})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(800, 180)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(416, 180)
        Me.XrTableCell2.StylePriority.UseBorderColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(7, 4)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7, Me.XrTableRow12})
        Me.XrTable2.Size = New System.Drawing.Size(401, 171)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStoreBrandName})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(401, 33)
        '
        'cellStoreBrandName
        '
        Me.cellStoreBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStoreBrandName.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Bold)
        Me.cellStoreBrandName.Location = New System.Drawing.Point(0, 0)
        Me.cellStoreBrandName.Name = "cellStoreBrandName"
        Me.cellStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStoreBrandName.Size = New System.Drawing.Size(401, 33)
        Me.cellStoreBrandName.StylePriority.UseBorders = False
        Me.cellStoreBrandName.StylePriority.UseFont = False
        Me.cellStoreBrandName.StylePriority.UseTextAlignment = False
        Me.cellStoreBrandName.Text = "cellStoreBrandName"
        Me.cellStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellStoreAddress})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(401, 138)
        '
        'CellStoreAddress
        '
        Me.CellStoreAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellStoreAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellStoreAddress.Location = New System.Drawing.Point(0, 0)
        Me.CellStoreAddress.Multiline = True
        Me.CellStoreAddress.Name = "CellStoreAddress"
        Me.CellStoreAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellStoreAddress.Size = New System.Drawing.Size(401, 138)
        Me.CellStoreAddress.StylePriority.UseBorders = False
        Me.CellStoreAddress.StylePriority.UseFont = False
        '
        'CellHeader
        '
        Me.CellHeader.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellHeader.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.CellHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellHeader.Location = New System.Drawing.Point(416, 0)
        Me.CellHeader.Multiline = True
        Me.CellHeader.Name = "CellHeader"
        Me.CellHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellHeader.Size = New System.Drawing.Size(384, 180)
        Me.CellHeader.StylePriority.UseBorderColor = False
        Me.CellHeader.StylePriority.UseBorders = False
        Me.CellHeader.StylePriority.UseFont = False
        Me.CellHeader.StylePriority.UseTextAlignment = False
        Me.CellHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow5})
        Me.XrTable3.Size = New System.Drawing.Size(379, 179)
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDCNo, Me.CellDate})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(379, 56)
        Me.XrTableRow2.StylePriority.UseBorders = False
        '
        'CellDCNo
        '
        Me.CellDCNo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDCNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDCNo.Location = New System.Drawing.Point(0, 0)
        Me.CellDCNo.Name = "CellDCNo"
        Me.CellDCNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDCNo.Size = New System.Drawing.Size(206, 56)
        Me.CellDCNo.StylePriority.UseBorders = False
        Me.CellDCNo.StylePriority.UseFont = False
        Me.CellDCNo.StylePriority.UseTextAlignment = False
        Me.CellDCNo.Text = "CST/VAT/TAX"
        Me.CellDCNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDate
        '
        Me.CellDate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDate.Location = New System.Drawing.Point(206, 0)
        Me.CellDate.Name = "CellDate"
        Me.CellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDate.Size = New System.Drawing.Size(173, 56)
        Me.CellDate.StylePriority.UseBorders = False
        Me.CellDate.StylePriority.UseFont = False
        Me.CellDate.StylePriority.UseTextAlignment = False
        Me.CellDate.Text = "Invoice Date"
        Me.CellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDeliveryNote, Me.CellMode})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(379, 46)
        '
        'CellDeliveryNote
        '
        Me.CellDeliveryNote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDeliveryNote.Location = New System.Drawing.Point(0, 0)
        Me.CellDeliveryNote.Name = "CellDeliveryNote"
        Me.CellDeliveryNote.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDeliveryNote.Size = New System.Drawing.Size(206, 46)
        Me.CellDeliveryNote.StylePriority.UseFont = False
        Me.CellDeliveryNote.StylePriority.UseTextAlignment = False
        Me.CellDeliveryNote.Text = "DeliveryNote :"
        Me.CellDeliveryNote.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CellMode
        '
        Me.CellMode.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellMode.Location = New System.Drawing.Point(206, 0)
        Me.CellMode.Name = "CellMode"
        Me.CellMode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellMode.Size = New System.Drawing.Size(173, 46)
        Me.CellMode.StylePriority.UseBorders = False
        Me.CellMode.StylePriority.UseFont = False
        Me.CellMode.StylePriority.UseTextAlignment = False
        Me.CellMode.Text = "Mode/Terms Of Payment :"
        Me.CellMode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellOrderNo, Me.CellOrderDate})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(379, 39)
        '
        'CellOrderNo
        '
        Me.CellOrderNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellOrderNo.Location = New System.Drawing.Point(0, 0)
        Me.CellOrderNo.Name = "CellOrderNo"
        Me.CellOrderNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellOrderNo.Size = New System.Drawing.Size(206, 39)
        Me.CellOrderNo.StylePriority.UseFont = False
        Me.CellOrderNo.StylePriority.UseTextAlignment = False
        Me.CellOrderNo.Text = "Buyer's Order No :"
        Me.CellOrderNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CellOrderDate
        '
        Me.CellOrderDate.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellOrderDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellOrderDate.Location = New System.Drawing.Point(206, 0)
        Me.CellOrderDate.Name = "CellOrderDate"
        Me.CellOrderDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellOrderDate.Size = New System.Drawing.Size(173, 39)
        Me.CellOrderDate.StylePriority.UseBorders = False
        Me.CellOrderDate.StylePriority.UseFont = False
        Me.CellOrderDate.StylePriority.UseTextAlignment = False
        Me.CellOrderDate.Text = "Dated:"
        Me.CellOrderDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDespatch, Me.CellDesgination})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(379, 38)
        '
        'CellDespatch
        '
        Me.CellDespatch.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDespatch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDespatch.Location = New System.Drawing.Point(0, 0)
        Me.CellDespatch.Name = "CellDespatch"
        Me.CellDespatch.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDespatch.Size = New System.Drawing.Size(206, 38)
        Me.CellDespatch.StylePriority.UseBorders = False
        Me.CellDespatch.StylePriority.UseFont = False
        Me.CellDespatch.StylePriority.UseTextAlignment = False
        Me.CellDespatch.Text = "Despatched Through :"
        Me.CellDespatch.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CellDesgination
        '
        Me.CellDesgination.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellDesgination.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDesgination.Location = New System.Drawing.Point(206, 0)
        Me.CellDesgination.Name = "CellDesgination"
        Me.CellDesgination.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDesgination.Size = New System.Drawing.Size(173, 38)
        Me.CellDesgination.StylePriority.UseBorders = False
        Me.CellDesgination.StylePriority.UseFont = False
        Me.CellDesgination.StylePriority.UseTextAlignment = False
        Me.CellDesgination.Text = "Destination :"
        Me.CellDesgination.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell1})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(800, 137)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7})
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(416, 137)
        Me.XrTableCell3.StylePriority.UseBorderColor = False
        Me.XrTableCell3.StylePriority.UseBorders = False
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable7.Location = New System.Drawing.Point(8, 3)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow14})
        Me.XrTable7.Size = New System.Drawing.Size(400, 129)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustomerName})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(400, 31)
        '
        'cellCustomerName
        '
        Me.cellCustomerName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCustomerName.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Bold)
        Me.cellCustomerName.Location = New System.Drawing.Point(0, 0)
        Me.cellCustomerName.Name = "cellCustomerName"
        Me.cellCustomerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustomerName.Size = New System.Drawing.Size(400, 31)
        Me.cellCustomerName.StylePriority.UseBorders = False
        Me.cellCustomerName.StylePriority.UseFont = False
        Me.cellCustomerName.StylePriority.UseTextAlignment = False
        Me.cellCustomerName.Text = "cellCustomerName"
        Me.cellCustomerName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCusAddress})
        Me.XrTableRow14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(400, 98)
        Me.XrTableRow14.StylePriority.UseFont = False
        '
        'cellCusAddress
        '
        Me.cellCusAddress.Location = New System.Drawing.Point(0, 0)
        Me.cellCusAddress.Multiline = True
        Me.cellCusAddress.Name = "cellCusAddress"
        Me.cellCusAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCusAddress.Size = New System.Drawing.Size(400, 98)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.CellTerms})
        Me.XrTableCell1.Location = New System.Drawing.Point(416, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(384, 137)
        Me.XrTableCell1.StylePriority.UseBorderColor = False
        Me.XrTableCell1.StylePriority.UseBorders = False
        '
        'CellTerms
        '
        Me.CellTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellTerms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTerms.Location = New System.Drawing.Point(7, 4)
        Me.CellTerms.Multiline = True
        Me.CellTerms.Name = "CellTerms"
        Me.CellTerms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTerms.Size = New System.Drawing.Size(369, 124)
        Me.CellTerms.StylePriority.UseBorders = False
        Me.CellTerms.StylePriority.UseFont = False
        Me.CellTerms.StylePriority.UseTextAlignment = False
        Me.CellTerms.Text = "Terms Of Delivery"
        Me.CellTerms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.GroupHeader1.Height = 23
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable4
        '
        Me.XrTable4.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable4.Size = New System.Drawing.Size(800, 23)
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell34, Me.cellmrp, Me.XrTableCell33, Me.XrTableCell15, Me.XrTableCell7, Me.XrTableCell28, Me.XrTableCell4, Me.XrTableCell32})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(800, 23)
        Me.XrTableRow8.StylePriority.UseBorderColor = False
        '
        'XrTableCell6
        '
        Me.XrTableCell6.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.CanGrow = False
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(42, 23)
        Me.XrTableCell6.StylePriority.UseBorderColor = False
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Text = "Code"
        '
        'XrTableCell34
        '
        Me.XrTableCell34.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell34.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.CanGrow = False
        Me.XrTableCell34.Location = New System.Drawing.Point(42, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(225, 23)
        Me.XrTableCell34.StylePriority.UseBorderColor = False
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.Text = "Description of Goods"
        '
        'cellmrp
        '
        Me.cellmrp.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellmrp.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellmrp.CanGrow = False
        Me.cellmrp.Location = New System.Drawing.Point(267, 0)
        Me.cellmrp.Name = "cellmrp"
        Me.cellmrp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellmrp.Size = New System.Drawing.Size(80, 23)
        Me.cellmrp.StylePriority.UseBorderColor = False
        Me.cellmrp.StylePriority.UseBorders = False
        Me.cellmrp.Text = "MRP"
        '
        'XrTableCell33
        '
        Me.XrTableCell33.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.CanGrow = False
        Me.XrTableCell33.Location = New System.Drawing.Point(347, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(69, 23)
        Me.XrTableCell33.StylePriority.UseBorderColor = False
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = "Quantity"
        '
        'XrTableCell15
        '
        Me.XrTableCell15.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.CanGrow = False
        Me.XrTableCell15.Location = New System.Drawing.Point(416, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell15.StylePriority.UseBorderColor = False
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Text = "UnitDesc"
        '
        'XrTableCell7
        '
        Me.XrTableCell7.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.CanGrow = False
        Me.XrTableCell7.Location = New System.Drawing.Point(496, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(85, 23)
        Me.XrTableCell7.StylePriority.UseBorderColor = False
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Text = "Tax"
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.CanGrow = False
        Me.XrTableCell28.Location = New System.Drawing.Point(581, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell28.StylePriority.UseBorderColor = False
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "Rate"
        '
        'XrTableCell4
        '
        Me.XrTableCell4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.CanGrow = False
        Me.XrTableCell4.Location = New System.Drawing.Point(661, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(59, 23)
        Me.XrTableCell4.StylePriority.UseBorderColor = False
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "Disc%"
        '
        'XrTableCell32
        '
        Me.XrTableCell32.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.CanGrow = False
        Me.XrTableCell32.Location = New System.Drawing.Point(720, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell32.StylePriority.UseBorderColor = False
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.Text = "Amount"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.GroupFooter1.Height = 23
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable6
        '
        Me.XrTable6.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable6.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable6.Size = New System.Drawing.Size(800, 23)
        Me.XrTable6.StylePriority.UseBorderColor = False
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow10
        '
        Me.XrTableRow10.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.celltotItems, Me.cellTotalQty, Me.XrTableCell9, Me.CellTotDisPer, Me.XrTableCell8, Me.XrTableCell11, Me.CellTotalAmount})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(800, 23)
        Me.XrTableRow10.StylePriority.UseBorderColor = False
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.CanGrow = False
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(74, 23)
        Me.XrTableCell5.StylePriority.UseBorderColor = False
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Total :"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'celltotItems
        '
        Me.celltotItems.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.celltotItems.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.celltotItems.CanGrow = False
        Me.celltotItems.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celltotItems.Location = New System.Drawing.Point(74, 0)
        Me.celltotItems.Multiline = True
        Me.celltotItems.Name = "celltotItems"
        Me.celltotItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltotItems.Size = New System.Drawing.Size(273, 23)
        Me.celltotItems.StylePriority.UseBorderColor = False
        Me.celltotItems.StylePriority.UseBorders = False
        Me.celltotItems.StylePriority.UseFont = False
        Me.celltotItems.StylePriority.UseTextAlignment = False
        Me.celltotItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalQty
        '
        Me.cellTotalQty.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellTotalQty.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalQty.CanGrow = False
        Me.cellTotalQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalQty.Location = New System.Drawing.Point(347, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(71, 23)
        Me.cellTotalQty.StylePriority.UseBorderColor = False
        Me.cellTotalQty.StylePriority.UseBorders = False
        Me.cellTotalQty.StylePriority.UseFont = False
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        Me.cellTotalQty.Text = "Qty"
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell9
        '
        Me.XrTableCell9.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.CanGrow = False
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell9.Location = New System.Drawing.Point(418, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell9.StylePriority.UseBorderColor = False
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotDisPer
        '
        Me.CellTotDisPer.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTotDisPer.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTotDisPer.CanGrow = False
        Me.CellTotDisPer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTotDisPer.Location = New System.Drawing.Point(498, 0)
        Me.CellTotDisPer.Name = "CellTotDisPer"
        Me.CellTotDisPer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotDisPer.Size = New System.Drawing.Size(80, 23)
        Me.CellTotDisPer.StylePriority.UseBorderColor = False
        Me.CellTotDisPer.StylePriority.UseBorders = False
        Me.CellTotDisPer.StylePriority.UseFont = False
        Me.CellTotDisPer.StylePriority.UseTextAlignment = False
        Me.CellTotDisPer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell8
        '
        Me.XrTableCell8.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.CanGrow = False
        Me.XrTableCell8.Location = New System.Drawing.Point(578, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell8.StylePriority.UseBorderColor = False
        Me.XrTableCell8.StylePriority.UseBorders = False
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.CanGrow = False
        Me.XrTableCell11.Location = New System.Drawing.Point(658, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(62, 23)
        Me.XrTableCell11.StylePriority.UseBorderColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        '
        'CellTotalAmount
        '
        Me.CellTotalAmount.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTotalAmount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTotalAmount.CanGrow = False
        Me.CellTotalAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTotalAmount.Location = New System.Drawing.Point(720, 0)
        Me.CellTotalAmount.Name = "CellTotalAmount"
        Me.CellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotalAmount.Size = New System.Drawing.Size(80, 23)
        Me.CellTotalAmount.StylePriority.UseBorderColor = False
        Me.CellTotalAmount.StylePriority.UseBorders = False
        Me.CellTotalAmount.StylePriority.UseFont = False
        Me.CellTotalAmount.StylePriority.UseTextAlignment = False
        Me.CellTotalAmount.Text = "Amount"
        Me.CellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.ReportFooter.Height = 269
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable8
        '
        Me.XrTable8.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable8.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTable8.Location = New System.Drawing.Point(0, 0)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable8.Size = New System.Drawing.Size(800, 267)
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(800, 267)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.CanGrow = False
        Me.XrTableCell10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblsignfor, Me.TableTaxDetails, Me.XrLabel2, Me.CellAmountInWords, Me.lblDeclaration, Me.Cellsign, Me.XrTable11})
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(800, 267)
        Me.XrTableCell10.StylePriority.UseBorderColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        '
        'lblsignfor
        '
        Me.lblsignfor.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblsignfor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsignfor.Location = New System.Drawing.Point(538, 126)
        Me.lblsignfor.Multiline = True
        Me.lblsignfor.Name = "lblsignfor"
        Me.lblsignfor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblsignfor.Size = New System.Drawing.Size(254, 17)
        Me.lblsignfor.StylePriority.UseBorders = False
        Me.lblsignfor.StylePriority.UseFont = False
        Me.lblsignfor.StylePriority.UseTextAlignment = False
        Me.lblsignfor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TableTaxDetails
        '
        Me.TableTaxDetails.BorderColor = System.Drawing.Color.Black
        Me.TableTaxDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TableTaxDetails.Location = New System.Drawing.Point(588, 0)
        Me.TableTaxDetails.Name = "TableTaxDetails"
        Me.TableTaxDetails.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19, Me.XrTableRow15, Me.XrTableRow17})
        Me.TableTaxDetails.Size = New System.Drawing.Size(210, 60)
        Me.TableTaxDetails.StylePriority.UseBorderColor = False
        Me.TableTaxDetails.StylePriority.UseBorders = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellTaxRate1, Me.CellTaxAmt1})
        Me.XrTableRow19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(210, 20)
        Me.XrTableRow19.StylePriority.UseFont = False
        '
        'CellTaxRate1
        '
        Me.CellTaxRate1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTaxRate1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTaxRate1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTaxRate1.Location = New System.Drawing.Point(0, 0)
        Me.CellTaxRate1.Name = "CellTaxRate1"
        Me.CellTaxRate1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxRate1.Size = New System.Drawing.Size(138, 20)
        Me.CellTaxRate1.StylePriority.UseBorderColor = False
        Me.CellTaxRate1.StylePriority.UseBorders = False
        Me.CellTaxRate1.StylePriority.UseFont = False
        Me.CellTaxRate1.StylePriority.UseTextAlignment = False
        Me.CellTaxRate1.Text = "TAX"
        Me.CellTaxRate1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellTaxAmt1
        '
        Me.CellTaxAmt1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTaxAmt1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellTaxAmt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTaxAmt1.Location = New System.Drawing.Point(138, 0)
        Me.CellTaxAmt1.Name = "CellTaxAmt1"
        Me.CellTaxAmt1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxAmt1.Size = New System.Drawing.Size(72, 20)
        Me.CellTaxAmt1.StylePriority.UseBorderColor = False
        Me.CellTaxAmt1.StylePriority.UseBorders = False
        Me.CellTaxAmt1.StylePriority.UseFont = False
        Me.CellTaxAmt1.StylePriority.UseTextAlignment = False
        Me.CellTaxAmt1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow15
        '
        Me.XrTableRow15.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.celldiscount})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(210, 20)
        Me.XrTableRow15.StylePriority.UseBorderColor = False
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(138, 20)
        Me.XrTableCell13.StylePriority.UseBackColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Discount"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'celldiscount
        '
        Me.celldiscount.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.celldiscount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celldiscount.Location = New System.Drawing.Point(138, 0)
        Me.celldiscount.Name = "celldiscount"
        Me.celldiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celldiscount.Size = New System.Drawing.Size(72, 20)
        Me.celldiscount.StylePriority.UseBorders = False
        Me.celldiscount.StylePriority.UseFont = False
        Me.celldiscount.StylePriority.UseTextAlignment = False
        Me.celldiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow17
        '
        Me.XrTableRow17.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.cellrod})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(210, 20)
        Me.XrTableRow17.StylePriority.UseBorderColor = False
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(138, 20)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "ROD"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellrod
        '
        Me.cellrod.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellrod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellrod.Location = New System.Drawing.Point(138, 0)
        Me.cellrod.Name = "cellrod"
        Me.cellrod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellrod.Size = New System.Drawing.Size(72, 20)
        Me.cellrod.StylePriority.UseBorders = False
        Me.cellrod.StylePriority.UseFont = False
        Me.cellrod.StylePriority.UseTextAlignment = False
        Me.cellrod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(12, 58)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(200, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Amount Chargeable(in words) : "
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellAmountInWords
        '
        Me.CellAmountInWords.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellAmountInWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellAmountInWords.Location = New System.Drawing.Point(14, 86)
        Me.CellAmountInWords.Multiline = True
        Me.CellAmountInWords.Name = "CellAmountInWords"
        Me.CellAmountInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmountInWords.Size = New System.Drawing.Size(778, 31)
        Me.CellAmountInWords.StylePriority.UseBorders = False
        Me.CellAmountInWords.StylePriority.UseFont = False
        Me.CellAmountInWords.StylePriority.UseTextAlignment = False
        Me.CellAmountInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDeclaration
        '
        Me.lblDeclaration.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDeclaration.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeclaration.Location = New System.Drawing.Point(14, 125)
        Me.lblDeclaration.Multiline = True
        Me.lblDeclaration.Name = "lblDeclaration"
        Me.lblDeclaration.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDeclaration.Size = New System.Drawing.Size(517, 140)
        Me.lblDeclaration.StylePriority.UseBorders = False
        Me.lblDeclaration.StylePriority.UseFont = False
        Me.lblDeclaration.StylePriority.UseTextAlignment = False
        Me.lblDeclaration.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Cellsign
        '
        Me.Cellsign.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Cellsign.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cellsign.Location = New System.Drawing.Point(681, 248)
        Me.Cellsign.Multiline = True
        Me.Cellsign.Name = "Cellsign"
        Me.Cellsign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Cellsign.Size = New System.Drawing.Size(111, 17)
        Me.Cellsign.StylePriority.UseBorders = False
        Me.Cellsign.StylePriority.UseFont = False
        Me.Cellsign.StylePriority.UseTextAlignment = False
        Me.Cellsign.Text = "Authorise Signatory"
        Me.Cellsign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTable11
        '
        Me.XrTable11.BorderColor = System.Drawing.Color.Black
        Me.XrTable11.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable11.Location = New System.Drawing.Point(588, 60)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow16})
        Me.XrTable11.Size = New System.Drawing.Size(210, 20)
        Me.XrTable11.StylePriority.UseBorderColor = False
        Me.XrTable11.StylePriority.UseBorders = False
        '
        'XrTableRow16
        '
        Me.XrTableRow16.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.cellTotal})
        Me.XrTableRow16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(210, 20)
        Me.XrTableRow16.StylePriority.UseBorderColor = False
        Me.XrTableRow16.StylePriority.UseFont = False
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(138, 20)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "Total"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTotal
        '
        Me.cellTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellTotal.Location = New System.Drawing.Point(138, 0)
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotal.Size = New System.Drawing.Size(72, 20)
        Me.cellTotal.StylePriority.UseBorders = False
        Me.cellTotal.StylePriority.UseTextAlignment = False
        Me.cellTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RWBill4Cafe
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(12, 8, 20, 63)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableTaxDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

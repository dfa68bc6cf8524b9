<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RWBill4CalmeNo
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RWBill4CalmeNo))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellParticulars = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMFR = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBatch = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellExp = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUPrice = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDisc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTitle = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellInvoiceNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerDetail1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBillNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBillDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerDetail2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustMobile = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblStoreDetails = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreName = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblRRP1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFooterMessage = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFooter2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.rowTotalSummary = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPaymentDetails = New DevExpress.XtraReports.UI.XRLabel
        Me.tblTotal = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellSaleValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.rowVAT = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellOverAllDiscount = New DevExpress.XtraReports.UI.XRTableCell
        Me.rowDiscount = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblDiscPer = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellROD = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTaxableAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lbltaxdec = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTaxamount = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow45 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAmtWrds = New DevExpress.XtraReports.UI.XRRichText
        Me.lblterms = New DevExpress.XtraReports.UI.XRRichText
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellOtherCharges = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmtWrds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblterms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Height = 23
        Me.Detail.Name = "Detail"
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable4.Size = New System.Drawing.Size(790, 23)
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.BorderColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.cellParticulars, Me.cellMFR, Me.cellBatch, Me.cellExp, Me.cellQty, Me.cellUPrice, Me.cellDisc, Me.cellValue})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(790, 23)
        Me.XrTableRow9.StylePriority.UseBorderColor = False
        '
        'cellSNo
        '
        Me.cellSNo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Multiline = True
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(41, 23)
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseFont = False
        '
        'cellParticulars
        '
        Me.cellParticulars.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellParticulars.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellParticulars.Location = New System.Drawing.Point(41, 0)
        Me.cellParticulars.Name = "cellParticulars"
        Me.cellParticulars.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellParticulars.Size = New System.Drawing.Size(270, 23)
        Me.cellParticulars.StylePriority.UseBorders = False
        Me.cellParticulars.StylePriority.UseFont = False
        Me.cellParticulars.StylePriority.UseTextAlignment = False
        Me.cellParticulars.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellMFR
        '
        Me.cellMFR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellMFR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellMFR.Location = New System.Drawing.Point(311, 0)
        Me.cellMFR.Name = "cellMFR"
        Me.cellMFR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMFR.Size = New System.Drawing.Size(85, 23)
        Me.cellMFR.StylePriority.UseBorders = False
        Me.cellMFR.StylePriority.UseFont = False
        Me.cellMFR.StylePriority.UseTextAlignment = False
        Me.cellMFR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellBatch
        '
        Me.cellBatch.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellBatch.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellBatch.Location = New System.Drawing.Point(396, 0)
        Me.cellBatch.Name = "cellBatch"
        Me.cellBatch.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBatch.Size = New System.Drawing.Size(74, 23)
        Me.cellBatch.StylePriority.UseBorders = False
        Me.cellBatch.StylePriority.UseFont = False
        Me.cellBatch.StylePriority.UseTextAlignment = False
        Me.cellBatch.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellExp
        '
        Me.cellExp.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellExp.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellExp.Location = New System.Drawing.Point(470, 0)
        Me.cellExp.Name = "cellExp"
        Me.cellExp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellExp.Size = New System.Drawing.Size(52, 23)
        Me.cellExp.StylePriority.UseBorders = False
        Me.cellExp.StylePriority.UseFont = False
        Me.cellExp.StylePriority.UseTextAlignment = False
        Me.cellExp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellQty.Location = New System.Drawing.Point(522, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(53, 23)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellUPrice
        '
        Me.cellUPrice.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellUPrice.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellUPrice.Location = New System.Drawing.Point(575, 0)
        Me.cellUPrice.Name = "cellUPrice"
        Me.cellUPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUPrice.Size = New System.Drawing.Size(81, 23)
        Me.cellUPrice.StylePriority.UseBorders = False
        Me.cellUPrice.StylePriority.UseFont = False
        Me.cellUPrice.StylePriority.UseTextAlignment = False
        Me.cellUPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellDisc
        '
        Me.cellDisc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDisc.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellDisc.Location = New System.Drawing.Point(656, 0)
        Me.cellDisc.Name = "cellDisc"
        Me.cellDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDisc.Size = New System.Drawing.Size(49, 23)
        Me.cellDisc.StylePriority.UseBorders = False
        Me.cellDisc.StylePriority.UseFont = False
        Me.cellDisc.StylePriority.UseTextAlignment = False
        Me.cellDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellValue
        '
        Me.cellValue.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellValue.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellValue.Location = New System.Drawing.Point(705, 0)
        Me.cellValue.Name = "cellValue"
        Me.cellValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellValue.Size = New System.Drawing.Size(85, 23)
        Me.cellValue.StylePriority.UseBorders = False
        Me.cellValue.StylePriority.UseFont = False
        Me.cellValue.StylePriority.UseTextAlignment = False
        Me.cellValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.ReportHeader.Height = 152
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow16, Me.XrTableRow13})
        Me.XrTable1.Size = New System.Drawing.Size(790, 152)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTitle})
        Me.XrTableRow16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(790, 36)
        Me.XrTableRow16.StylePriority.UseBorders = False
        Me.XrTableRow16.StylePriority.UseFont = False
        Me.XrTableRow16.StylePriority.UseTextAlignment = False
        Me.XrTableRow16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTitle
        '
        Me.cellTitle.BorderColor = System.Drawing.Color.Black
        Me.cellTitle.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTitle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellTitle.Location = New System.Drawing.Point(0, 0)
        Me.cellTitle.Multiline = True
        Me.cellTitle.Name = "cellTitle"
        Me.cellTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTitle.Size = New System.Drawing.Size(790, 36)
        Me.cellTitle.StylePriority.UseBorderColor = False
        Me.cellTitle.StylePriority.UseBorders = False
        Me.cellTitle.StylePriority.UseFont = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(790, 116)
        Me.XrTableRow13.StylePriority.UseBorders = False
        '
        'XrTableCell1
        '
        Me.XrTableCell1.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell1.Borders = CType(DevExpress.XtraPrinting.BorderSide.Left, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6, Me.XrTable2})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(790, 116)
        Me.XrTableCell1.StylePriority.UseBorderColor = False
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = "XrTableCell1"
        '
        'XrTable6
        '
        Me.XrTable6.BorderColor = System.Drawing.Color.Black
        Me.XrTable6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTable6.Location = New System.Drawing.Point(395, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18})
        Me.XrTable6.Size = New System.Drawing.Size(395, 150)
        Me.XrTable6.StylePriority.UseBorderColor = False
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellInvoiceNo})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(395, 150)
        Me.XrTableRow18.StylePriority.UseBorders = False
        '
        'cellInvoiceNo
        '
        Me.cellInvoiceNo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellInvoiceNo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.lblCustomerDetail1, Me.XrLabel9, Me.lblBillNo, Me.XrLabel14, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.lblCustomerName, Me.XrLabel8, Me.lblBillDate, Me.XrLabel11, Me.lblCustomerDetail2})
        Me.cellInvoiceNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvoiceNo.Location = New System.Drawing.Point(0, 0)
        Me.cellInvoiceNo.Name = "cellInvoiceNo"
        Me.cellInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvoiceNo.Size = New System.Drawing.Size(395, 150)
        Me.cellInvoiceNo.StylePriority.UseBorders = False
        Me.cellInvoiceNo.StylePriority.UseFont = False
        Me.cellInvoiceNo.StylePriority.UsePadding = False
        Me.cellInvoiceNo.StylePriority.UseTextAlignment = False
        Me.cellInvoiceNo.Text = "cellInvoiceNo"
        Me.cellInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel4.Location = New System.Drawing.Point(0, 42)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(125, 20)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Dealer/Farmer Address"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCustomerDetail1
        '
        Me.lblCustomerDetail1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomerDetail1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblCustomerDetail1.Location = New System.Drawing.Point(133, 40)
        Me.lblCustomerDetail1.Multiline = True
        Me.lblCustomerDetail1.Name = "lblCustomerDetail1"
        Me.lblCustomerDetail1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerDetail1.Size = New System.Drawing.Size(261, 35)
        Me.lblCustomerDetail1.StylePriority.UseBorders = False
        Me.lblCustomerDetail1.StylePriority.UseFont = False
        Me.lblCustomerDetail1.StylePriority.UseTextAlignment = False
        Me.lblCustomerDetail1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel9.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(124, 20)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Bill No"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBillNo
        '
        Me.lblBillNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblBillNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBillNo.Location = New System.Drawing.Point(133, 0)
        Me.lblBillNo.Name = "lblBillNo"
        Me.lblBillNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBillNo.Size = New System.Drawing.Size(74, 20)
        Me.lblBillNo.StylePriority.UseBorders = False
        Me.lblBillNo.StylePriority.UseFont = False
        Me.lblBillNo.StylePriority.UseTextAlignment = False
        Me.lblBillNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.Location = New System.Drawing.Point(125, 0)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = ":"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(125, 40)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = ":"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel6.Location = New System.Drawing.Point(0, 20)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(125, 20)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Dealer/Farmer Name"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(125, 20)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = ":"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomerName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCustomerName.Location = New System.Drawing.Point(133, 20)
        Me.lblCustomerName.Multiline = True
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerName.Size = New System.Drawing.Size(261, 20)
        Me.lblCustomerName.StylePriority.UseBorders = False
        Me.lblCustomerName.StylePriority.UseFont = False
        Me.lblCustomerName.StylePriority.UseTextAlignment = False
        Me.lblCustomerName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel8.Location = New System.Drawing.Point(207, 0)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(72, 20)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Bill Date"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBillDate
        '
        Me.lblBillDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblBillDate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblBillDate.Location = New System.Drawing.Point(288, 0)
        Me.lblBillDate.Name = "lblBillDate"
        Me.lblBillDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBillDate.Size = New System.Drawing.Size(104, 20)
        Me.lblBillDate.StylePriority.UseBorders = False
        Me.lblBillDate.StylePriority.UseFont = False
        Me.lblBillDate.StylePriority.UseTextAlignment = False
        Me.lblBillDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.Location = New System.Drawing.Point(280, 0)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = ":"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCustomerDetail2
        '
        Me.lblCustomerDetail2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomerDetail2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblCustomerDetail2.Location = New System.Drawing.Point(2, 75)
        Me.lblCustomerDetail2.Multiline = True
        Me.lblCustomerDetail2.Name = "lblCustomerDetail2"
        Me.lblCustomerDetail2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerDetail2.Size = New System.Drawing.Size(391, 36)
        Me.lblCustomerDetail2.StylePriority.UseBorders = False
        Me.lblCustomerDetail2.StylePriority.UseFont = False
        Me.lblCustomerDetail2.Text = "lblCustomerDetail2"
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.Color.Black
        Me.XrTable2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTable2.Location = New System.Drawing.Point(0, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow29})
        Me.XrTable2.Size = New System.Drawing.Size(390, 115)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustMobile})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(390, 115)
        '
        'cellCustMobile
        '
        Me.cellCustMobile.Borders = CType(DevExpress.XtraPrinting.BorderSide.Left, DevExpress.XtraPrinting.BorderSide)
        Me.cellCustMobile.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStoreDetails, Me.lblStoreName})
        Me.cellCustMobile.Location = New System.Drawing.Point(0, 0)
        Me.cellCustMobile.Name = "cellCustMobile"
        Me.cellCustMobile.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustMobile.Size = New System.Drawing.Size(390, 115)
        Me.cellCustMobile.StylePriority.UseBorders = False
        Me.cellCustMobile.StylePriority.UseTextAlignment = False
        Me.cellCustMobile.Text = "Mobile :"
        Me.cellCustMobile.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStoreDetails
        '
        Me.lblStoreDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreDetails.Location = New System.Drawing.Point(2, 20)
        Me.lblStoreDetails.Multiline = True
        Me.lblStoreDetails.Name = "lblStoreDetails"
        Me.lblStoreDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreDetails.Size = New System.Drawing.Size(388, 91)
        Me.lblStoreDetails.StylePriority.UseBorders = False
        Me.lblStoreDetails.StylePriority.UseTextAlignment = False
        Me.lblStoreDetails.Text = "lblStoreDetails"
        Me.lblStoreDetails.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblStoreName
        '
        Me.lblStoreName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblStoreName.Location = New System.Drawing.Point(2, 0)
        Me.lblStoreName.Multiline = True
        Me.lblStoreName.Name = "lblStoreName"
        Me.lblStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreName.Size = New System.Drawing.Size(388, 20)
        Me.lblStoreName.StylePriority.UseBorders = False
        Me.lblStoreName.StylePriority.UseFont = False
        Me.lblStoreName.StylePriority.UseTextAlignment = False
        Me.lblStoreName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.Height = 23
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable3.Size = New System.Drawing.Size(790, 23)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblSNo, Me.XrTableCell34, Me.XrTableCell3, Me.XrTableCell33, Me.XrTableCell28, Me.lblRRP1, Me.XrTableCell12, Me.XrTableCell4, Me.XrTableCell32})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(790, 23)
        Me.XrTableRow8.StylePriority.UseBorderColor = False
        '
        'lblSNo
        '
        Me.lblSNo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSNo.Location = New System.Drawing.Point(0, 0)
        Me.lblSNo.Multiline = True
        Me.lblSNo.Name = "lblSNo"
        Me.lblSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSNo.Size = New System.Drawing.Size(40, 23)
        Me.lblSNo.StylePriority.UseBorders = False
        Me.lblSNo.Text = "SNo"
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.Location = New System.Drawing.Point(40, 0)
        Me.XrTableCell34.Multiline = True
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(270, 23)
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.Text = "Particulars" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Location = New System.Drawing.Point(310, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(85, 23)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "MFR"
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell33.Location = New System.Drawing.Point(395, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(75, 23)
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = "Batch"
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Location = New System.Drawing.Point(470, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(51, 23)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "Exp"
        '
        'lblRRP1
        '
        Me.lblRRP1.Location = New System.Drawing.Point(521, 0)
        Me.lblRRP1.Name = "lblRRP1"
        Me.lblRRP1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRRP1.Size = New System.Drawing.Size(54, 23)
        Me.lblRRP1.Text = "Qty"
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Location = New System.Drawing.Point(575, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "U.Price"
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Location = New System.Drawing.Point(655, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(49, 23)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "Disc"
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Location = New System.Drawing.Point(704, 0)
        Me.XrTableCell32.Multiline = True
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(86, 23)
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.Text = "Value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7, Me.XrTable5})
        Me.ReportFooter.Height = 356
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable7
        '
        Me.XrTable7.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTable7.Location = New System.Drawing.Point(0, 241)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable7.Size = New System.Drawing.Size(790, 50)
        Me.XrTable7.StylePriority.UseBorderColor = False
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.StylePriority.UseFont = False
        Me.XrTable7.StylePriority.UseTextAlignment = False
        Me.XrTable7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.BorderColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(790, 50)
        Me.XrTableRow1.StylePriority.UseBorderColor = False
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.lblFooterMessage, Me.lblFooter2})
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(790, 50)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "XrTableCell16"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Location = New System.Drawing.Point(8, 27)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(173, 17)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Customer Signature "
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFooterMessage
        '
        Me.lblFooterMessage.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFooterMessage.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFooterMessage.Location = New System.Drawing.Point(2, 0)
        Me.lblFooterMessage.Multiline = True
        Me.lblFooterMessage.Name = "lblFooterMessage"
        Me.lblFooterMessage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooterMessage.Size = New System.Drawing.Size(786, 24)
        Me.lblFooterMessage.StylePriority.UseBorders = False
        Me.lblFooterMessage.StylePriority.UseFont = False
        Me.lblFooterMessage.StylePriority.UseTextAlignment = False
        Me.lblFooterMessage.Text = "lblFooterMessage"
        Me.lblFooterMessage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFooter2
        '
        Me.lblFooter2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFooter2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFooter2.Location = New System.Drawing.Point(288, 24)
        Me.lblFooter2.Multiline = True
        Me.lblFooter2.Name = "lblFooter2"
        Me.lblFooter2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooter2.Size = New System.Drawing.Size(500, 25)
        Me.lblFooter2.StylePriority.UseBorders = False
        Me.lblFooter2.StylePriority.UseFont = False
        Me.lblFooter2.StylePriority.UseTextAlignment = False
        Me.lblFooter2.Text = "lblFooter2"
        Me.lblFooter2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable5
        '
        Me.XrTable5.BorderColor = System.Drawing.Color.Black
        Me.XrTable5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowTotalSummary})
        Me.XrTable5.Size = New System.Drawing.Size(790, 241)
        Me.XrTable5.StylePriority.UseBorderColor = False
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        '
        'rowTotalSummary
        '
        Me.rowTotalSummary.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13})
        Me.rowTotalSummary.Name = "rowTotalSummary"
        Me.rowTotalSummary.Size = New System.Drawing.Size(790, 241)
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPaymentDetails, Me.tblTotal, Me.lblAmtWrds, Me.lblterms})
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(790, 241)
        Me.XrTableCell13.StylePriority.UseBorderColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPaymentDetails
        '
        Me.lblPaymentDetails.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPaymentDetails.Location = New System.Drawing.Point(0, 0)
        Me.lblPaymentDetails.Multiline = True
        Me.lblPaymentDetails.Name = "lblPaymentDetails"
        Me.lblPaymentDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPaymentDetails.Size = New System.Drawing.Size(468, 25)
        Me.lblPaymentDetails.StylePriority.UseBorders = False
        Me.lblPaymentDetails.StylePriority.UseTextAlignment = False
        Me.lblPaymentDetails.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tblTotal
        '
        Me.tblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.tblTotal.Location = New System.Drawing.Point(469, 0)
        Me.tblTotal.Name = "tblTotal"
        Me.tblTotal.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10, Me.rowVAT, Me.XrTableRow4, Me.rowDiscount, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow45})
        Me.tblTotal.Size = New System.Drawing.Size(322, 175)
        Me.tblTotal.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.cellSaleValue})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(322, 25)
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(235, 25)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.Text = "Sale Value"
        '
        'cellSaleValue
        '
        Me.cellSaleValue.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSaleValue.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellSaleValue.Location = New System.Drawing.Point(235, 0)
        Me.cellSaleValue.Name = "cellSaleValue"
        Me.cellSaleValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSaleValue.Size = New System.Drawing.Size(87, 25)
        Me.cellSaleValue.StylePriority.UseBorders = False
        Me.cellSaleValue.StylePriority.UseFont = False
        Me.cellSaleValue.StylePriority.UseTextAlignment = False
        Me.cellSaleValue.Text = "cellTotAmt"
        Me.cellSaleValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rowVAT
        '
        Me.rowVAT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.cellOverAllDiscount})
        Me.rowVAT.Name = "rowVAT"
        Me.rowVAT.Size = New System.Drawing.Size(322, 25)
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(235, 25)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.Text = "Overall Discount"
        '
        'cellOverAllDiscount
        '
        Me.cellOverAllDiscount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellOverAllDiscount.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellOverAllDiscount.Location = New System.Drawing.Point(235, 0)
        Me.cellOverAllDiscount.Name = "cellOverAllDiscount"
        Me.cellOverAllDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellOverAllDiscount.Size = New System.Drawing.Size(87, 25)
        Me.cellOverAllDiscount.StylePriority.UseBorders = False
        Me.cellOverAllDiscount.StylePriority.UseFont = False
        Me.cellOverAllDiscount.StylePriority.UseTextAlignment = False
        Me.cellOverAllDiscount.Text = "cellOverAllDiscount"
        Me.cellOverAllDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rowDiscount
        '
        Me.rowDiscount.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblDiscPer, Me.cellROD})
        Me.rowDiscount.Name = "rowDiscount"
        Me.rowDiscount.Size = New System.Drawing.Size(322, 25)
        '
        'lblDiscPer
        '
        Me.lblDiscPer.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDiscPer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDiscPer.Location = New System.Drawing.Point(0, 0)
        Me.lblDiscPer.Name = "lblDiscPer"
        Me.lblDiscPer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDiscPer.Size = New System.Drawing.Size(235, 25)
        Me.lblDiscPer.StylePriority.UseBorders = False
        Me.lblDiscPer.StylePriority.UseFont = False
        Me.lblDiscPer.Text = "Round Off"
        '
        'cellROD
        '
        Me.cellROD.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellROD.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellROD.Location = New System.Drawing.Point(235, 0)
        Me.cellROD.Name = "cellROD"
        Me.cellROD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellROD.Size = New System.Drawing.Size(87, 25)
        Me.cellROD.StylePriority.UseBorders = False
        Me.cellROD.StylePriority.UseFont = False
        Me.cellROD.StylePriority.UseTextAlignment = False
        Me.cellROD.Text = "cellROD"
        Me.cellROD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.CellTaxableAmt})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(322, 25)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(235, 25)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Text = "Taxable Amount"
        '
        'CellTaxableAmt
        '
        Me.CellTaxableAmt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTaxableAmt.Location = New System.Drawing.Point(235, 0)
        Me.CellTaxableAmt.Name = "CellTaxableAmt"
        Me.CellTaxableAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxableAmt.Size = New System.Drawing.Size(87, 25)
        Me.CellTaxableAmt.StylePriority.UseBorders = False
        Me.CellTaxableAmt.StylePriority.UseTextAlignment = False
        Me.CellTaxableAmt.Text = "CellTaxableAmt"
        Me.CellTaxableAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lbltaxdec, Me.CellTaxamount})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(322, 25)
        '
        'lbltaxdec
        '
        Me.lbltaxdec.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbltaxdec.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbltaxdec.Location = New System.Drawing.Point(0, 0)
        Me.lbltaxdec.Name = "lbltaxdec"
        Me.lbltaxdec.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbltaxdec.Size = New System.Drawing.Size(235, 25)
        Me.lbltaxdec.StylePriority.UseBorders = False
        Me.lbltaxdec.StylePriority.UseFont = False
        '
        'CellTaxamount
        '
        Me.CellTaxamount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTaxamount.Location = New System.Drawing.Point(235, 0)
        Me.CellTaxamount.Name = "CellTaxamount"
        Me.CellTaxamount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxamount.Size = New System.Drawing.Size(87, 25)
        Me.CellTaxamount.StylePriority.UseBorders = False
        Me.CellTaxamount.StylePriority.UseTextAlignment = False
        Me.CellTaxamount.Text = "CellTaxamount"
        Me.CellTaxamount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow45
        '
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell39, Me.cellTotal})
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.Size = New System.Drawing.Size(322, 25)
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell39.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell39.Size = New System.Drawing.Size(235, 25)
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.StylePriority.UseFont = False
        Me.XrTableCell39.Text = "Total"
        '
        'cellTotal
        '
        Me.cellTotal.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotal.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellTotal.Location = New System.Drawing.Point(235, 0)
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotal.Size = New System.Drawing.Size(87, 25)
        Me.cellTotal.StylePriority.UseBorders = False
        Me.cellTotal.StylePriority.UseFont = False
        Me.cellTotal.StylePriority.UseTextAlignment = False
        Me.cellTotal.Text = "cellTotal"
        Me.cellTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblAmtWrds
        '
        Me.lblAmtWrds.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblAmtWrds.Location = New System.Drawing.Point(0, 184)
        Me.lblAmtWrds.Name = "lblAmtWrds"
        Me.lblAmtWrds.SerializableRtfString = resources.GetString("lblAmtWrds.SerializableRtfString")
        Me.lblAmtWrds.Size = New System.Drawing.Size(790, 25)
        Me.lblAmtWrds.StylePriority.UseBorders = False
        '
        'lblterms
        '
        Me.lblterms.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblterms.Location = New System.Drawing.Point(0, 209)
        Me.lblterms.Name = "lblterms"
        Me.lblterms.SerializableRtfString = resources.GetString("lblterms.SerializableRtfString")
        Me.lblterms.Size = New System.Drawing.Size(790, 25)
        Me.lblterms.StylePriority.UseBorders = False
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.Name = "XrControlStyle1"
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.cellOtherCharges})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(322, 25)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(235, 25)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.Text = "Other Charges"
        '
        'cellOtherCharges
        '
        Me.cellOtherCharges.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellOtherCharges.Location = New System.Drawing.Point(235, 0)
        Me.cellOtherCharges.Name = "cellOtherCharges"
        Me.cellOtherCharges.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellOtherCharges.Size = New System.Drawing.Size(87, 25)
        Me.cellOtherCharges.StylePriority.UseBorders = False
        Me.cellOtherCharges.StylePriority.UseTextAlignment = False
        Me.cellOtherCharges.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RWBill4CalmeNo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.GroupHeader1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 4, 30, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1})
        Me.Version = "8.2"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmtWrds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblterms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblSNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowTotalSummary As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTitle As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow29 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustMobile As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblTotal As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSaleValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowVAT As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellOverAllDiscount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowDiscount As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblDiscPer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellROD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow45 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRRP1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPaymentDetails As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellParticulars As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMFR As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellExp As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUPrice As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDisc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBatch As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellInvoiceNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblStoreDetails As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomerDetail1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBillNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBillDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomerName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomerDetail2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAmtWrds As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents lblterms As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblFooter2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFooterMessage As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTaxableAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lbltaxdec As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTaxamount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellOtherCharges As DevExpress.XtraReports.UI.XRTableCell
End Class

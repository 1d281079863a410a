<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RTOPrint4Rendatro
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Forms Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Forms Designer
    'It can be modified using the Windows Forms Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RTOPrint4Rendatro))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.tblProduct = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellBilledUOMQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxDescription = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTOTime = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTONo1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblToStatename1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblToStore1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFrmStore = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTODate = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFromScode = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel121 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblToAddres1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblColon4MemNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFromAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellToStore = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellHead = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellFromStore = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPrice = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.tblTotal = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalCaseQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblRemarks = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGreetings = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSign = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.Precision = New DevExpress.XtraReports.Parameters.Parameter
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblProduct})
        Me.Detail.Height = 18
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tblProduct
        '
        Me.tblProduct.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.tblProduct.Location = New System.Drawing.Point(0, 0)
        Me.tblProduct.Name = "tblProduct"
        Me.tblProduct.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.tblProduct.Size = New System.Drawing.Size(797, 18)
        Me.tblProduct.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.cellPName, Me.cellQuantity, Me.CellBilledUOMQty, Me.cellMRP, Me.cellTaxDescription, Me.cellTaxAmount, Me.cellAmount})
        Me.XrTableRow3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(797, 18)
        Me.XrTableRow3.StylePriority.UseBorders = False
        Me.XrTableRow3.StylePriority.UseFont = False
        '
        'cellSNo
        '
        Me.cellSNo.BorderColor = System.Drawing.Color.Black
        Me.cellSNo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSNo.BorderWidth = 1
        Me.cellSNo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(33, 18)
        Me.cellSNo.StylePriority.UseBorderColor = False
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseBorderWidth = False
        Me.cellSNo.StylePriority.UseFont = False
        Me.cellSNo.StylePriority.UseTextAlignment = False
        Me.cellSNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellPName
        '
        Me.cellPName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellPName.Location = New System.Drawing.Point(33, 0)
        Me.cellPName.Name = "cellPName"
        Me.cellPName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPName.Size = New System.Drawing.Size(322, 18)
        Me.cellPName.StylePriority.UseFont = False
        Me.cellPName.StylePriority.UseTextAlignment = False
        Me.cellPName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQuantity
        '
        Me.cellQuantity.BorderColor = System.Drawing.Color.Black
        Me.cellQuantity.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellQuantity.BorderWidth = 1
        Me.cellQuantity.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellQuantity.Location = New System.Drawing.Point(355, 0)
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQuantity.Size = New System.Drawing.Size(50, 18)
        Me.cellQuantity.StylePriority.UseBorderColor = False
        Me.cellQuantity.StylePriority.UseBorders = False
        Me.cellQuantity.StylePriority.UseBorderWidth = False
        Me.cellQuantity.StylePriority.UseFont = False
        Me.cellQuantity.StylePriority.UseTextAlignment = False
        Me.cellQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellBilledUOMQty
        '
        Me.CellBilledUOMQty.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CellBilledUOMQty.Location = New System.Drawing.Point(405, 0)
        Me.CellBilledUOMQty.Name = "CellBilledUOMQty"
        Me.CellBilledUOMQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellBilledUOMQty.Size = New System.Drawing.Size(50, 18)
        Me.CellBilledUOMQty.StylePriority.UseFont = False
        Me.CellBilledUOMQty.StylePriority.UseTextAlignment = False
        Me.CellBilledUOMQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRP
        '
        Me.cellMRP.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellMRP.Location = New System.Drawing.Point(455, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(80, 18)
        Me.cellMRP.StylePriority.UseFont = False
        Me.cellMRP.StylePriority.UsePadding = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTaxDescription
        '
        Me.cellTaxDescription.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellTaxDescription.Location = New System.Drawing.Point(535, 0)
        Me.cellTaxDescription.Name = "cellTaxDescription"
        Me.cellTaxDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxDescription.Size = New System.Drawing.Size(90, 18)
        Me.cellTaxDescription.StylePriority.UseFont = False
        Me.cellTaxDescription.StylePriority.UseTextAlignment = False
        Me.cellTaxDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTaxAmount
        '
        Me.cellTaxAmount.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellTaxAmount.Location = New System.Drawing.Point(625, 0)
        Me.cellTaxAmount.Name = "cellTaxAmount"
        Me.cellTaxAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxAmount.Size = New System.Drawing.Size(75, 18)
        Me.cellTaxAmount.StylePriority.UseFont = False
        Me.cellTaxAmount.StylePriority.UseTextAlignment = False
        Me.cellTaxAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellAmount.Location = New System.Drawing.Point(700, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(97, 18)
        Me.cellAmount.StylePriority.UseFont = False
        Me.cellAmount.StylePriority.UseTextAlignment = False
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
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrTable1})
        Me.ReportHeader.Height = 223
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 83)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.Size = New System.Drawing.Size(797, 140)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(797, 140)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTOTime, Me.XrLabel6, Me.lblTONo1, Me.lblToStatename1, Me.XrLabel3, Me.XrLabel1, Me.XrLabel13, Me.lblToStore1, Me.XrLabel7, Me.lblFrmStore, Me.lblTODate, Me.lblFromScode, Me.XrLabel10, Me.XrLabel121, Me.XrLabel14, Me.XrLabel2, Me.XrLabel5, Me.lblToAddres1, Me.XrLabel4, Me.lblColon4MemNo, Me.lblFromAddress})
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(797, 140)
        Me.XrTableCell5.StylePriority.UseBorderColor = False
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "XrTableCell5"
        '
        'lblTOTime
        '
        Me.lblTOTime.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTOTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTOTime.Location = New System.Drawing.Point(242, 117)
        Me.lblTOTime.Name = "lblTOTime"
        Me.lblTOTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTOTime.Size = New System.Drawing.Size(150, 19)
        Me.lblTOTime.StylePriority.UseBorders = False
        Me.lblTOTime.StylePriority.UseFont = False
        Me.lblTOTime.StylePriority.UseTextAlignment = False
        Me.lblTOTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(430, 117)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(123, 17)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Transfer Memo No"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTONo1
        '
        Me.lblTONo1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTONo1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTONo1.Location = New System.Drawing.Point(580, 117)
        Me.lblTONo1.Name = "lblTONo1"
        Me.lblTONo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTONo1.Size = New System.Drawing.Size(150, 19)
        Me.lblTONo1.StylePriority.UseBorders = False
        Me.lblTONo1.StylePriority.UseFont = False
        Me.lblTONo1.StylePriority.UseTextAlignment = False
        Me.lblTONo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblToStatename1
        '
        Me.lblToStatename1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblToStatename1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToStatename1.Location = New System.Drawing.Point(150, 92)
        Me.lblToStatename1.Name = "lblToStatename1"
        Me.lblToStatename1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStatename1.Size = New System.Drawing.Size(225, 24)
        Me.lblToStatename1.StylePriority.UseBorders = False
        Me.lblToStatename1.StylePriority.UseFont = False
        Me.lblToStatename1.StylePriority.UseTextAlignment = False
        Me.lblToStatename1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(8, 92)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(111, 23)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Place of Supply"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel1.Location = New System.Drawing.Point(430, 25)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(123, 17)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "To Store Name"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.Location = New System.Drawing.Point(8, 117)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(88, 17)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Date"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblToStore1
        '
        Me.lblToStore1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblToStore1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStore1.Location = New System.Drawing.Point(150, 25)
        Me.lblToStore1.Name = "lblToStore1"
        Me.lblToStore1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStore1.Size = New System.Drawing.Size(208, 19)
        Me.lblToStore1.StylePriority.UseBorders = False
        Me.lblToStore1.StylePriority.UseFont = False
        Me.lblToStore1.StylePriority.UseTextAlignment = False
        Me.lblToStore1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel7.Location = New System.Drawing.Point(8, 25)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(110, 17)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "From  Store Name"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFrmStore
        '
        Me.lblFrmStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFrmStore.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStore.Location = New System.Drawing.Point(580, 25)
        Me.lblFrmStore.Name = "lblFrmStore"
        Me.lblFrmStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStore.Size = New System.Drawing.Size(196, 19)
        Me.lblFrmStore.StylePriority.UseBorders = False
        Me.lblFrmStore.StylePriority.UseFont = False
        Me.lblFrmStore.StylePriority.UseTextAlignment = False
        Me.lblFrmStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTODate
        '
        Me.lblTODate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTODate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTODate.Location = New System.Drawing.Point(125, 117)
        Me.lblTODate.Name = "lblTODate"
        Me.lblTODate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTODate.Size = New System.Drawing.Size(117, 19)
        Me.lblTODate.StylePriority.UseBorders = False
        Me.lblTODate.StylePriority.UseFont = False
        Me.lblTODate.StylePriority.UseTextAlignment = False
        Me.lblTODate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFromScode
        '
        Me.lblFromScode.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFromScode.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFromScode.Location = New System.Drawing.Point(580, 8)
        Me.lblFromScode.Name = "lblFromScode"
        Me.lblFromScode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFromScode.Size = New System.Drawing.Size(150, 17)
        Me.lblFromScode.StylePriority.UseBorders = False
        Me.lblFromScode.StylePriority.UseFont = False
        Me.lblFromScode.StylePriority.UseTextAlignment = False
        Me.lblFromScode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel10.Location = New System.Drawing.Point(8, 8)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(102, 17)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "From Store Code            "
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel121
        '
        Me.XrLabel121.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel121.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel121.Location = New System.Drawing.Point(150, 8)
        Me.XrLabel121.Name = "XrLabel121"
        Me.XrLabel121.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel121.Size = New System.Drawing.Size(208, 17)
        Me.XrLabel121.StylePriority.UseBorders = False
        Me.XrLabel121.StylePriority.UseFont = False
        Me.XrLabel121.StylePriority.UseTextAlignment = False
        Me.XrLabel121.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel14.Location = New System.Drawing.Point(430, 8)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(123, 17)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "To Store Code  "
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel2.Location = New System.Drawing.Point(8, 50)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(135, 21)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "From Store Address"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel5.Location = New System.Drawing.Point(150, 58)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(4, 14)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = ":"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblToAddres1
        '
        Me.lblToAddres1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblToAddres1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToAddres1.Location = New System.Drawing.Point(155, 50)
        Me.lblToAddres1.Multiline = True
        Me.lblToAddres1.Name = "lblToAddres1"
        Me.lblToAddres1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblToAddres1.Size = New System.Drawing.Size(217, 42)
        Me.lblToAddres1.StylePriority.UseBorders = False
        Me.lblToAddres1.StylePriority.UseFont = False
        Me.lblToAddres1.StylePriority.UsePadding = False
        Me.lblToAddres1.StylePriority.UseTextAlignment = False
        Me.lblToAddres1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel4.Location = New System.Drawing.Point(430, 50)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(123, 19)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "To Store Address           "
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblColon4MemNo
        '
        Me.lblColon4MemNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblColon4MemNo.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblColon4MemNo.Location = New System.Drawing.Point(580, 58)
        Me.lblColon4MemNo.Name = "lblColon4MemNo"
        Me.lblColon4MemNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblColon4MemNo.Size = New System.Drawing.Size(4, 14)
        Me.lblColon4MemNo.StylePriority.UseBorders = False
        Me.lblColon4MemNo.StylePriority.UseFont = False
        Me.lblColon4MemNo.StylePriority.UseTextAlignment = False
        Me.lblColon4MemNo.Text = ":"
        Me.lblColon4MemNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFromAddress
        '
        Me.lblFromAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFromAddress.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFromAddress.Location = New System.Drawing.Point(585, 50)
        Me.lblFromAddress.Multiline = True
        Me.lblFromAddress.Name = "lblFromAddress"
        Me.lblFromAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblFromAddress.Size = New System.Drawing.Size(210, 42)
        Me.lblFromAddress.StylePriority.UseBorders = False
        Me.lblFromAddress.StylePriority.UseFont = False
        Me.lblFromAddress.StylePriority.UsePadding = False
        Me.lblFromAddress.StylePriority.UseTextAlignment = False
        Me.lblFromAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(797, 83)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellToStore, Me.cellHead, Me.CellFromStore})
        Me.XrTableRow1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(797, 83)
        Me.XrTableRow1.StylePriority.UseBorderColor = False
        Me.XrTableRow1.StylePriority.UseBorders = False
        Me.XrTableRow1.StylePriority.UseFont = False
        '
        'CellToStore
        '
        Me.CellToStore.BorderColor = System.Drawing.Color.Black
        Me.CellToStore.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellToStore.Location = New System.Drawing.Point(0, 0)
        Me.CellToStore.Multiline = True
        Me.CellToStore.Name = "CellToStore"
        Me.CellToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellToStore.Size = New System.Drawing.Size(281, 83)
        Me.CellToStore.StylePriority.UseBorderColor = False
        Me.CellToStore.StylePriority.UseBorders = False
        '
        'cellHead
        '
        Me.cellHead.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHead.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHead.Location = New System.Drawing.Point(281, 0)
        Me.cellHead.Multiline = True
        Me.cellHead.Name = "cellHead"
        Me.cellHead.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHead.Size = New System.Drawing.Size(229, 83)
        Me.cellHead.StylePriority.UseBorders = False
        Me.cellHead.StylePriority.UseFont = False
        Me.cellHead.StylePriority.UseTextAlignment = False
        Me.cellHead.Text = "cellHead"
        Me.cellHead.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellFromStore
        '
        Me.CellFromStore.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellFromStore.Location = New System.Drawing.Point(510, 0)
        Me.CellFromStore.Multiline = True
        Me.CellFromStore.Name = "CellFromStore"
        Me.CellFromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellFromStore.Size = New System.Drawing.Size(287, 83)
        Me.CellFromStore.StylePriority.UseBorders = False
        Me.CellFromStore.StylePriority.UseTextAlignment = False
        Me.CellFromStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.Height = 20
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.Color.Black
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable3.Size = New System.Drawing.Size(797, 20)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell6, Me.XrTableCell2, Me.lblMRP, Me.lblPrice, Me.XrTableCell11, Me.XrTableCell7, Me.XrTableCell3})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(797, 20)
        Me.XrTableRow2.StylePriority.UseBorders = False
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(33, 20)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "SNo"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell6.Location = New System.Drawing.Point(33, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(322, 20)
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UsePadding = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Product Name"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.BorderWidth = 1
        Me.XrTableCell2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell2.Location = New System.Drawing.Point(355, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(50, 20)
        Me.XrTableCell2.StylePriority.UseBorderColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseBorderWidth = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Bottle"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMRP
        '
        Me.lblMRP.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblMRP.Location = New System.Drawing.Point(405, 0)
        Me.lblMRP.Name = "lblMRP"
        Me.lblMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMRP.Size = New System.Drawing.Size(50, 20)
        Me.lblMRP.StylePriority.UseFont = False
        Me.lblMRP.Text = "Case"
        '
        'lblPrice
        '
        Me.lblPrice.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPrice.BorderWidth = 1
        Me.lblPrice.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrice.Location = New System.Drawing.Point(455, 0)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrice.Size = New System.Drawing.Size(80, 20)
        Me.lblPrice.StylePriority.UseBorders = False
        Me.lblPrice.StylePriority.UseBorderWidth = False
        Me.lblPrice.StylePriority.UseFont = False
        Me.lblPrice.StylePriority.UsePadding = False
        Me.lblPrice.StylePriority.UseTextAlignment = False
        Me.lblPrice.Text = "MRP"
        Me.lblPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell11.Location = New System.Drawing.Point(535, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(90, 20)
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.Text = "Tax Description"
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell7.Location = New System.Drawing.Point(625, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(75, 20)
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.Text = "Tax Amount"
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell3.Location = New System.Drawing.Point(700, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(97, 20)
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Amount"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblTotal})
        Me.GroupFooter1.Height = 18
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'tblTotal
        '
        Me.tblTotal.BorderColor = System.Drawing.Color.Black
        Me.tblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.tblTotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTotal.Location = New System.Drawing.Point(0, 0)
        Me.tblTotal.Name = "tblTotal"
        Me.tblTotal.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.tblTotal.Size = New System.Drawing.Size(797, 18)
        Me.tblTotal.StylePriority.UseBorderColor = False
        Me.tblTotal.StylePriority.UseBorders = False
        Me.tblTotal.StylePriority.UseFont = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.cellTotQty, Me.cellTotalCaseQty, Me.XrTableCell37, Me.cellTotalAmount})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(797, 18)
        Me.XrTableRow5.StylePriority.UseBorderColor = False
        Me.XrTableRow5.StylePriority.UseBorders = False
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(355, 18)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Grand Total"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTotQty
        '
        Me.cellTotQty.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotQty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cellTotQty.Location = New System.Drawing.Point(355, 0)
        Me.cellTotQty.Name = "cellTotQty"
        Me.cellTotQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotQty.Size = New System.Drawing.Size(50, 18)
        Me.cellTotQty.StylePriority.UseBorders = False
        Me.cellTotQty.StylePriority.UseFont = False
        Me.cellTotQty.StylePriority.UseTextAlignment = False
        Me.cellTotQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalCaseQty
        '
        Me.cellTotalCaseQty.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalCaseQty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalCaseQty.Location = New System.Drawing.Point(405, 0)
        Me.cellTotalCaseQty.Name = "cellTotalCaseQty"
        Me.cellTotalCaseQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalCaseQty.Size = New System.Drawing.Size(50, 18)
        Me.cellTotalCaseQty.StylePriority.UseBorders = False
        Me.cellTotalCaseQty.StylePriority.UseFont = False
        Me.cellTotalCaseQty.StylePriority.UseTextAlignment = False
        Me.cellTotalCaseQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell37.Location = New System.Drawing.Point(455, 0)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell37.Size = New System.Drawing.Size(245, 18)
        Me.XrTableCell37.StylePriority.UseFont = False
        '
        'cellTotalAmount
        '
        Me.cellTotalAmount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalAmount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cellTotalAmount.Location = New System.Drawing.Point(700, 0)
        Me.cellTotalAmount.Name = "cellTotalAmount"
        Me.cellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmount.Size = New System.Drawing.Size(97, 18)
        Me.cellTotalAmount.StylePriority.UseBorders = False
        Me.cellTotalAmount.StylePriority.UseFont = False
        Me.cellTotalAmount.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:#.00}"
        Me.cellTotalAmount.Summary = XrSummary1
        Me.cellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.XrTable4})
        Me.ReportFooter.Height = 254
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9, Me.XrLabel8, Me.lblRemarks, Me.lblGreetings, Me.lblSign, Me.lblTerms})
        Me.XrPanel1.Location = New System.Drawing.Point(0, 50)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Size = New System.Drawing.Size(797, 121)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel9.Location = New System.Drawing.Point(8, 42)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(233, 24)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Prepared by,"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel8.Location = New System.Drawing.Point(242, 67)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(233, 21)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Received by"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRemarks
        '
        Me.lblRemarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRemarks.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRemarks.Location = New System.Drawing.Point(8, 92)
        Me.lblRemarks.Multiline = True
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRemarks.Size = New System.Drawing.Size(233, 25)
        Me.lblRemarks.StylePriority.UseBorders = False
        Me.lblRemarks.StylePriority.UseFont = False
        Me.lblRemarks.StylePriority.UseTextAlignment = False
        Me.lblRemarks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblGreetings
        '
        Me.lblGreetings.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblGreetings.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblGreetings.Location = New System.Drawing.Point(242, 92)
        Me.lblGreetings.Name = "lblGreetings"
        Me.lblGreetings.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGreetings.Size = New System.Drawing.Size(275, 25)
        Me.lblGreetings.StylePriority.UseBorders = False
        Me.lblGreetings.StylePriority.UseFont = False
        Me.lblGreetings.StylePriority.UseTextAlignment = False
        Me.lblGreetings.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSign
        '
        Me.lblSign.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSign.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSign.Location = New System.Drawing.Point(475, 42)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSign.Size = New System.Drawing.Size(315, 24)
        Me.lblSign.StylePriority.UseBorders = False
        Me.lblSign.StylePriority.UseFont = False
        Me.lblSign.StylePriority.UseTextAlignment = False
        Me.lblSign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTerms
        '
        Me.lblTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblTerms.Location = New System.Drawing.Point(8, 6)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(775, 24)
        Me.lblTerms.StylePriority.UseBorders = False
        Me.lblTerms.StylePriority.UseFont = False
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable4.Size = New System.Drawing.Size(797, 50)
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(797, 50)
        '
        'XrTableCell12
        '
        Me.XrTableCell12.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel19, Me.lblAmtInWords})
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Multiline = True
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(797, 50)
        Me.XrTableCell12.StylePriority.UseBorderColor = False
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "XrTableCell12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel19.Location = New System.Drawing.Point(9, 8)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(132, 17)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Total Amount (in words)"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAmtInWords
        '
        Me.lblAmtInWords.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblAmtInWords.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblAmtInWords.Location = New System.Drawing.Point(167, 8)
        Me.lblAmtInWords.Name = "lblAmtInWords"
        Me.lblAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtInWords.Size = New System.Drawing.Size(630, 17)
        Me.lblAmtInWords.StylePriority.UseBorders = False
        Me.lblAmtInWords.StylePriority.UseFont = False
        Me.lblAmtInWords.StylePriority.UseTextAlignment = False
        Me.lblAmtInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Precision
        '
        Me.Precision.Name = "Precision"
        Me.Precision.Value = ""
        '
        'RTOPrint4Rendatro
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(15, 15, 15, 0)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.Precision})
        Me.Version = "8.2"
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellToStore As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHead As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellFromStore As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStore1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFrmStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTODate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPrice As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblProduct As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents tblTotal As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Precision As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStatename1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAmtInWords As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRemarks As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGreetings As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTaxAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTaxDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTONo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel121 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFromScode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFromAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblColon4MemNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToAddres1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTerms As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents CellBilledUOMQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalCaseQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTOTime As DevExpress.XtraReports.UI.XRLabel
End Class

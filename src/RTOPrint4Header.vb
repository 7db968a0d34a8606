''' <summary>
''' The stock transfer note that Eltero fills: the sending and receiving store blocks, the note
''' number and date, a detail row for each commodity, the filler lines, the totals and the detail
''' subreport.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RTOPrint4Header
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'The XtraReport overrides dispose so that the component list is cleaned up.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.lblFromStoreName = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFromStore = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFromTinNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFromCSTNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblToStoreBrand = New DevExpress.XtraReports.UI.XRLabel
        Me.lblToStoreDetail = New DevExpress.XtraReports.UI.XRLabel
        Me.lblIssueDate = New DevExpress.XtraReports.UI.XRLabel
        Me.lblConNote = New DevExpress.XtraReports.UI.XRLabel
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSiNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCompanyName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.lblEmptyLine = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport
        Me.lblForStoreBrand = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFromStoreName, Me.lblFromStore, Me.lblFromTinNo, Me.lblFromCSTNo, Me.lblToStoreBrand, Me.lblToStoreDetail, Me.lblIssueDate, Me.lblConNote})
        Me.PageHeader.Height = 243
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFromStoreName
        '
        Me.lblFromStoreName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblFromStoreName.Location = New System.Drawing.Point(0, 0)
        Me.lblFromStoreName.Name = "lblFromStoreName"
        Me.lblFromStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFromStoreName.Size = New System.Drawing.Size(756, 20)
        Me.lblFromStoreName.StylePriority.UseFont = False
        Me.lblFromStoreName.StylePriority.UseTextAlignment = False
        Me.lblFromStoreName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFromStore
        '
        Me.lblFromStore.Location = New System.Drawing.Point(0, 20)
        Me.lblFromStore.Multiline = True
        Me.lblFromStore.Name = "lblFromStore"
        Me.lblFromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFromStore.Size = New System.Drawing.Size(756, 68)
        Me.lblFromStore.StylePriority.UseTextAlignment = False
        Me.lblFromStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFromTinNo
        '
        Me.lblFromTinNo.Location = New System.Drawing.Point(0, 88)
        Me.lblFromTinNo.Name = "lblFromTinNo"
        Me.lblFromTinNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFromTinNo.Size = New System.Drawing.Size(378, 17)
        Me.lblFromTinNo.StylePriority.UseTextAlignment = False
        Me.lblFromTinNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFromCSTNo
        '
        Me.lblFromCSTNo.Location = New System.Drawing.Point(378, 88)
        Me.lblFromCSTNo.Name = "lblFromCSTNo"
        Me.lblFromCSTNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFromCSTNo.Size = New System.Drawing.Size(378, 17)
        Me.lblFromCSTNo.StylePriority.UseTextAlignment = False
        Me.lblFromCSTNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblToStoreBrand
        '
        Me.lblToStoreBrand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblToStoreBrand.Location = New System.Drawing.Point(0, 113)
        Me.lblToStoreBrand.Name = "lblToStoreBrand"
        Me.lblToStoreBrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStoreBrand.Size = New System.Drawing.Size(500, 20)
        Me.lblToStoreBrand.StylePriority.UseFont = False
        Me.lblToStoreBrand.StylePriority.UseTextAlignment = False
        Me.lblToStoreBrand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblToStoreDetail
        '
        Me.lblToStoreDetail.Location = New System.Drawing.Point(0, 133)
        Me.lblToStoreDetail.Multiline = True
        Me.lblToStoreDetail.Name = "lblToStoreDetail"
        Me.lblToStoreDetail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStoreDetail.Size = New System.Drawing.Size(500, 102)
        Me.lblToStoreDetail.StylePriority.UseTextAlignment = False
        Me.lblToStoreDetail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblIssueDate
        '
        Me.lblIssueDate.Location = New System.Drawing.Point(500, 113)
        Me.lblIssueDate.Name = "lblIssueDate"
        Me.lblIssueDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIssueDate.Size = New System.Drawing.Size(256, 20)
        Me.lblIssueDate.StylePriority.UseTextAlignment = False
        Me.lblIssueDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblConNote
        '
        Me.lblConNote.Location = New System.Drawing.Point(500, 133)
        Me.lblConNote.Name = "lblConNote"
        Me.lblConNote.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblConNote.Size = New System.Drawing.Size(256, 20)
        Me.lblConNote.StylePriority.UseTextAlignment = False
        Me.lblConNote.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(756, 25)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSiNo, Me.cellCompanyName, Me.cellQuantity, Me.cellAmount})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(756, 25)
        '
        'cellSiNo
        '
        Me.cellSiNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSiNo.Name = "cellSiNo"
        Me.cellSiNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSiNo.Size = New System.Drawing.Size(50, 25)
        Me.cellSiNo.StylePriority.UseTextAlignment = False
        Me.cellSiNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellCompanyName
        '
        Me.cellCompanyName.Location = New System.Drawing.Point(50, 0)
        Me.cellCompanyName.Name = "cellCompanyName"
        Me.cellCompanyName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCompanyName.Size = New System.Drawing.Size(456, 25)
        Me.cellCompanyName.StylePriority.UseTextAlignment = False
        Me.cellCompanyName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQuantity
        '
        Me.cellQuantity.Location = New System.Drawing.Point(506, 0)
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQuantity.Size = New System.Drawing.Size(125, 25)
        Me.cellQuantity.StylePriority.UseTextAlignment = False
        Me.cellQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.Location = New System.Drawing.Point(631, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(125, 25)
        Me.cellAmount.StylePriority.UseTextAlignment = False
        Me.cellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblEmptyLine, Me.XrTable2, Me.XrSubreport1, Me.lblForStoreBrand})
        Me.ReportFooter.Height = 170
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.ReportFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblEmptyLine
        '
        Me.lblEmptyLine.Location = New System.Drawing.Point(0, 0)
        Me.lblEmptyLine.Multiline = True
        Me.lblEmptyLine.Name = "lblEmptyLine"
        Me.lblEmptyLine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEmptyLine.Size = New System.Drawing.Size(756, 17)
        '
        'XrTable2
        '
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrTable2.Location = New System.Drawing.Point(0, 17)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(756, 25)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTotalQty, Me.cellTotAmt})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(756, 25)
        '
        'cellTotalQty
        '
        Me.cellTotalQty.Location = New System.Drawing.Point(0, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(631, 25)
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotAmt
        '
        Me.cellTotAmt.Location = New System.Drawing.Point(631, 0)
        Me.cellTotAmt.Name = "cellTotAmt"
        Me.cellTotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotAmt.Size = New System.Drawing.Size(125, 25)
        Me.cellTotAmt.StylePriority.UseTextAlignment = False
        Me.cellTotAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrSubreport1
        '
        Me.XrSubreport1.Location = New System.Drawing.Point(0, 50)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.Size = New System.Drawing.Size(756, 75)
        '
        'lblForStoreBrand
        '
        Me.lblForStoreBrand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblForStoreBrand.Location = New System.Drawing.Point(456, 142)
        Me.lblForStoreBrand.Name = "lblForStoreBrand"
        Me.lblForStoreBrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblForStoreBrand.Size = New System.Drawing.Size(300, 20)
        Me.lblForStoreBrand.StylePriority.UseFont = False
        Me.lblForStoreBrand.StylePriority.UseTextAlignment = False
        Me.lblForStoreBrand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RTOPrint4Header
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.PageHeader, Me.Detail, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Margins = New System.Drawing.Printing.Margins(35, 35, 35, 35)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblFromStoreName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFromStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFromTinNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFromCSTNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStoreBrand As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStoreDetail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIssueDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblConNote As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSiNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCompanyName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblEmptyLine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTotalQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents lblForStoreBrand As DevExpress.XtraReports.UI.XRLabel
#End Region

End Class

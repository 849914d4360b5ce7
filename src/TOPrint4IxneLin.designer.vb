<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TOPrint4IxneLin
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSerialNumber = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellItemName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHsnCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUnitDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBaseValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalCostValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellStore = New DevExpress.XtraReports.UI.XRLabel()
        Me.DateTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.TranferOutNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.FromStore = New DevExpress.XtraReports.UI.XRLabel()
        Me.ToStore = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTONumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellFromStore = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellToStore = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.tblGroupHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.SerialNumber = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ItemName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HSNCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MRP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.QTY = New DevExpress.XtraReports.UI.XRTableCell()
        Me.UnitDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BaseValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TotalCostValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tblFooter = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTCV = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTotalQuantity = New DevExpress.XtraReports.UI.XRLabel()
        Me.Total = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSSOR = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAS = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblGroupHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Location = New System.Drawing.Point(0, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.Size = New System.Drawing.Size(758, 25)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSerialNumber, Me.cellItemName, Me.cellHsnCode, Me.cellMRP, Me.cellQty, Me.cellUnitDescription, Me.cellBaseValue, Me.cellTotalCostValue})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(758, 25)
        '
        'cellSerialNumber
        '
        Me.cellSerialNumber.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSerialNumber.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSerialNumber.Location = New System.Drawing.Point(0, 0)
        Me.cellSerialNumber.Name = "cellSerialNumber"
        Me.cellSerialNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSerialNumber.Size = New System.Drawing.Size(46, 25)
        Me.cellSerialNumber.StylePriority.UseBorders = False
        Me.cellSerialNumber.StylePriority.UseFont = False
        Me.cellSerialNumber.StylePriority.UseTextAlignment = False
        Me.cellSerialNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellItemName
        '
        Me.cellItemName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellItemName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellItemName.Location = New System.Drawing.Point(46, 0)
        Me.cellItemName.Name = "cellItemName"
        Me.cellItemName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellItemName.Size = New System.Drawing.Size(271, 25)
        Me.cellItemName.StylePriority.UseBorders = False
        Me.cellItemName.StylePriority.UseFont = False
        Me.cellItemName.StylePriority.UseTextAlignment = False
        Me.cellItemName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellHsnCode
        '
        Me.cellHsnCode.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHsnCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHsnCode.Location = New System.Drawing.Point(317, 0)
        Me.cellHsnCode.Name = "cellHsnCode"
        Me.cellHsnCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHsnCode.Size = New System.Drawing.Size(88, 25)
        Me.cellHsnCode.StylePriority.UseBorders = False
        Me.cellHsnCode.StylePriority.UseFont = False
        Me.cellHsnCode.StylePriority.UseTextAlignment = False
        Me.cellHsnCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRP
        '
        Me.cellMRP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMRP.Location = New System.Drawing.Point(405, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(69, 25)
        Me.cellMRP.StylePriority.UseFont = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellQty
        '
        Me.cellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQty.Location = New System.Drawing.Point(474, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(71, 25)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellUnitDescription
        '
        Me.cellUnitDescription.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnitDescription.Location = New System.Drawing.Point(545, 0)
        Me.cellUnitDescription.Name = "cellUnitDescription"
        Me.cellUnitDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnitDescription.Size = New System.Drawing.Size(54, 25)
        Me.cellUnitDescription.StylePriority.UseFont = False
        Me.cellUnitDescription.StylePriority.UseTextAlignment = False
        Me.cellUnitDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellBaseValue
        '
        Me.cellBaseValue.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellBaseValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBaseValue.Location = New System.Drawing.Point(599, 0)
        Me.cellBaseValue.Name = "cellBaseValue"
        Me.cellBaseValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBaseValue.Size = New System.Drawing.Size(71, 25)
        Me.cellBaseValue.StylePriority.UseBorders = False
        Me.cellBaseValue.StylePriority.UseFont = False
        Me.cellBaseValue.StylePriority.UseTextAlignment = False
        Me.cellBaseValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalCostValue
        '
        Me.cellTotalCostValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalCostValue.Location = New System.Drawing.Point(670, 0)
        Me.cellTotalCostValue.Name = "cellTotalCostValue"
        Me.cellTotalCostValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalCostValue.Size = New System.Drawing.Size(88, 25)
        Me.cellTotalCostValue.StylePriority.UseFont = False
        Me.cellTotalCostValue.StylePriority.UseTextAlignment = False
        Me.cellTotalCostValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.StylePriority.UseBorders = False
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.ReportHeader.Height = 167
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(758, 167)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tblHeader})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(758, 167)
        '
        'tblHeader
        '
        Me.tblHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel3, Me.cellStore, Me.DateTime, Me.TranferOutNo, Me.FromStore, Me.ToStore, Me.cellDate, Me.cellTONumber, Me.cellFromStore, Me.cellToStore, Me.XrLabel1, Me.XrLabel2})
        Me.tblHeader.Location = New System.Drawing.Point(0, 0)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.tblHeader.Size = New System.Drawing.Size(758, 167)
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(108, 142)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(17, 25)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = ":"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(108, 92)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(17, 25)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = ":"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellStore
        '
        Me.cellStore.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellStore.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStore.Location = New System.Drawing.Point(0, 0)
        Me.cellStore.Multiline = True
        Me.cellStore.Name = "cellStore"
        Me.cellStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStore.Size = New System.Drawing.Size(758, 67)
        Me.cellStore.StylePriority.UseBorders = False
        Me.cellStore.StylePriority.UseFont = False
        Me.cellStore.StylePriority.UseTextAlignment = False
        Me.cellStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'DateTime
        '
        Me.DateTime.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.DateTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.Location = New System.Drawing.Point(0, 67)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DateTime.Size = New System.Drawing.Size(108, 25)
        Me.DateTime.StylePriority.UseBorders = False
        Me.DateTime.StylePriority.UseFont = False
        Me.DateTime.StylePriority.UseTextAlignment = False
        Me.DateTime.Text = "Date"
        Me.DateTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TranferOutNo
        '
        Me.TranferOutNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.TranferOutNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranferOutNo.Location = New System.Drawing.Point(0, 92)
        Me.TranferOutNo.Name = "TranferOutNo"
        Me.TranferOutNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TranferOutNo.Size = New System.Drawing.Size(108, 25)
        Me.TranferOutNo.StylePriority.UseBorders = False
        Me.TranferOutNo.StylePriority.UseFont = False
        Me.TranferOutNo.StylePriority.UseTextAlignment = False
        Me.TranferOutNo.Text = "Tranfer Out No"
        Me.TranferOutNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'FromStore
        '
        Me.FromStore.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.FromStore.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromStore.Location = New System.Drawing.Point(0, 117)
        Me.FromStore.Name = "FromStore"
        Me.FromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.FromStore.Size = New System.Drawing.Size(108, 25)
        Me.FromStore.StylePriority.UseBorders = False
        Me.FromStore.StylePriority.UseFont = False
        Me.FromStore.StylePriority.UseTextAlignment = False
        Me.FromStore.Text = "From"
        Me.FromStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ToStore
        '
        Me.ToStore.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.ToStore.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToStore.Location = New System.Drawing.Point(0, 142)
        Me.ToStore.Name = "ToStore"
        Me.ToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.ToStore.Size = New System.Drawing.Size(108, 25)
        Me.ToStore.StylePriority.UseBorders = False
        Me.ToStore.StylePriority.UseFont = False
        Me.ToStore.StylePriority.UseTextAlignment = False
        Me.ToStore.Text = "To"
        Me.ToStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDate
        '
        Me.cellDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDate.Location = New System.Drawing.Point(125, 67)
        Me.cellDate.Name = "cellDate"
        Me.cellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDate.Size = New System.Drawing.Size(358, 25)
        Me.cellDate.StylePriority.UseBorders = False
        Me.cellDate.StylePriority.UseFont = False
        Me.cellDate.StylePriority.UseTextAlignment = False
        Me.cellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTONumber
        '
        Me.cellTONumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellTONumber.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTONumber.Location = New System.Drawing.Point(125, 92)
        Me.cellTONumber.Name = "cellTONumber"
        Me.cellTONumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTONumber.Size = New System.Drawing.Size(358, 25)
        Me.cellTONumber.StylePriority.UseBorders = False
        Me.cellTONumber.StylePriority.UseFont = False
        Me.cellTONumber.StylePriority.UseTextAlignment = False
        Me.cellTONumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellFromStore
        '
        Me.cellFromStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellFromStore.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellFromStore.Location = New System.Drawing.Point(125, 117)
        Me.cellFromStore.Name = "cellFromStore"
        Me.cellFromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFromStore.Size = New System.Drawing.Size(358, 25)
        Me.cellFromStore.StylePriority.UseBorders = False
        Me.cellFromStore.StylePriority.UseFont = False
        Me.cellFromStore.StylePriority.UseTextAlignment = False
        Me.cellFromStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellToStore
        '
        Me.cellToStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellToStore.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellToStore.Location = New System.Drawing.Point(125, 142)
        Me.cellToStore.Multiline = True
        Me.cellToStore.Name = "cellToStore"
        Me.cellToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellToStore.Size = New System.Drawing.Size(358, 25)
        Me.cellToStore.StylePriority.UseBorders = False
        Me.cellToStore.StylePriority.UseFont = False
        Me.cellToStore.StylePriority.UseTextAlignment = False
        Me.cellToStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(108, 117)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(17, 25)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = ":"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(108, 67)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(17, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = ":"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblGroupHeader})
        Me.GroupHeader1.Height = 33
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'tblGroupHeader
        '
        Me.tblGroupHeader.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.tblGroupHeader.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblGroupHeader.Location = New System.Drawing.Point(0, 0)
        Me.tblGroupHeader.Name = "tblGroupHeader"
        Me.tblGroupHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.tblGroupHeader.Size = New System.Drawing.Size(758, 33)
        Me.tblGroupHeader.StylePriority.UseBorderColor = False
        Me.tblGroupHeader.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.SerialNumber, Me.ItemName, Me.HSNCode, Me.MRP, Me.QTY, Me.UnitDescription, Me.BaseValue, Me.TotalCostValue})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(758, 33)
        '
        'SerialNumber
        '
        Me.SerialNumber.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SerialNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumber.Location = New System.Drawing.Point(0, 0)
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SerialNumber.Size = New System.Drawing.Size(46, 33)
        Me.SerialNumber.StylePriority.UseBorders = False
        Me.SerialNumber.StylePriority.UseFont = False
        Me.SerialNumber.StylePriority.UseTextAlignment = False
        Me.SerialNumber.Text = "Sl.No"
        Me.SerialNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ItemName
        '
        Me.ItemName.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ItemName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemName.Location = New System.Drawing.Point(46, 0)
        Me.ItemName.Name = "ItemName"
        Me.ItemName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.ItemName.Size = New System.Drawing.Size(271, 33)
        Me.ItemName.StylePriority.UseBorders = False
        Me.ItemName.StylePriority.UseFont = False
        Me.ItemName.StylePriority.UseTextAlignment = False
        Me.ItemName.Text = "Item Name"
        Me.ItemName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'HSNCode
        '
        Me.HSNCode.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.HSNCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HSNCode.Location = New System.Drawing.Point(317, 0)
        Me.HSNCode.Name = "HSNCode"
        Me.HSNCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.HSNCode.Size = New System.Drawing.Size(88, 33)
        Me.HSNCode.StylePriority.UseBorders = False
        Me.HSNCode.StylePriority.UseFont = False
        Me.HSNCode.StylePriority.UseTextAlignment = False
        Me.HSNCode.Text = "HSN CODE"
        Me.HSNCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MRP
        '
        Me.MRP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRP.Location = New System.Drawing.Point(405, 0)
        Me.MRP.Name = "MRP"
        Me.MRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MRP.Size = New System.Drawing.Size(69, 33)
        Me.MRP.StylePriority.UseFont = False
        Me.MRP.StylePriority.UseTextAlignment = False
        Me.MRP.Text = "MRP"
        Me.MRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'QTY
        '
        Me.QTY.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.QTY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTY.Location = New System.Drawing.Point(474, 0)
        Me.QTY.Name = "QTY"
        Me.QTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.QTY.Size = New System.Drawing.Size(71, 33)
        Me.QTY.StylePriority.UseBorders = False
        Me.QTY.StylePriority.UseFont = False
        Me.QTY.StylePriority.UseTextAlignment = False
        Me.QTY.Text = "QTY"
        Me.QTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'UnitDescription
        '
        Me.UnitDescription.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitDescription.Location = New System.Drawing.Point(545, 0)
        Me.UnitDescription.Name = "UnitDescription"
        Me.UnitDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.UnitDescription.Size = New System.Drawing.Size(54, 33)
        Me.UnitDescription.StylePriority.UseFont = False
        Me.UnitDescription.StylePriority.UseTextAlignment = False
        Me.UnitDescription.Text = "Unit Desc."
        Me.UnitDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BaseValue
        '
        Me.BaseValue.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.BaseValue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseValue.Location = New System.Drawing.Point(599, 0)
        Me.BaseValue.Name = "BaseValue"
        Me.BaseValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.BaseValue.Size = New System.Drawing.Size(71, 33)
        Me.BaseValue.StylePriority.UseBorders = False
        Me.BaseValue.StylePriority.UseFont = False
        Me.BaseValue.StylePriority.UseTextAlignment = False
        Me.BaseValue.Text = "BASE  VALUE" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.BaseValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TotalCostValue
        '
        Me.TotalCostValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCostValue.Location = New System.Drawing.Point(670, 0)
        Me.TotalCostValue.Name = "TotalCostValue"
        Me.TotalCostValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TotalCostValue.Size = New System.Drawing.Size(88, 33)
        Me.TotalCostValue.StylePriority.UseFont = False
        Me.TotalCostValue.StylePriority.UseTextAlignment = False
        Me.TotalCostValue.Text = "TOTAL COST  VALUE"
        Me.TotalCostValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.ReportFooter.Height = 173
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.Size = New System.Drawing.Size(758, 158)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tblFooter})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(758, 158)
        '
        'tblFooter
        '
        Me.tblFooter.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellTCV, Me.cellTotalQuantity, Me.Total, Me.cellSSOR, Me.cellAS})
        Me.tblFooter.Location = New System.Drawing.Point(0, 0)
        Me.tblFooter.Name = "tblFooter"
        Me.tblFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.tblFooter.Size = New System.Drawing.Size(758, 158)
        Me.tblFooter.StylePriority.UseBorders = False
        '
        'cellTCV
        '
        Me.cellTCV.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTCV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTCV.Location = New System.Drawing.Point(667, 0)
        Me.cellTCV.Name = "cellTCV"
        Me.cellTCV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTCV.Size = New System.Drawing.Size(91, 25)
        Me.cellTCV.StylePriority.UseBorders = False
        Me.cellTCV.StylePriority.UseFont = False
        Me.cellTCV.StylePriority.UseTextAlignment = False
        Me.cellTCV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalQuantity
        '
        Me.cellTotalQuantity.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellTotalQuantity.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cellTotalQuantity.Location = New System.Drawing.Point(474, 0)
        Me.cellTotalQuantity.Name = "cellTotalQuantity"
        Me.cellTotalQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQuantity.Size = New System.Drawing.Size(71, 25)
        Me.cellTotalQuantity.StylePriority.UseBorders = False
        Me.cellTotalQuantity.StylePriority.UseFont = False
        Me.cellTotalQuantity.StylePriority.UseTextAlignment = False
        Me.cellTotalQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Total
        '
        Me.Total.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.Location = New System.Drawing.Point(317, 0)
        Me.Total.Name = "Total"
        Me.Total.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Total.Size = New System.Drawing.Size(88, 25)
        Me.Total.StylePriority.UseBorders = False
        Me.Total.StylePriority.UseFont = False
        Me.Total.StylePriority.UseTextAlignment = False
        Me.Total.Text = "Total : "
        Me.Total.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellSSOR
        '
        Me.cellSSOR.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellSSOR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSSOR.Location = New System.Drawing.Point(467, 117)
        Me.cellSSOR.Name = "cellSSOR"
        Me.cellSSOR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSSOR.Size = New System.Drawing.Size(275, 25)
        Me.cellSSOR.StylePriority.UseBorders = False
        Me.cellSSOR.StylePriority.UseFont = False
        Me.cellSSOR.StylePriority.UseTextAlignment = False
        Me.cellSSOR.Text = "Seal & Signature of receiving authority"
        Me.cellSSOR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellAS
        '
        Me.cellAS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellAS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAS.Location = New System.Drawing.Point(8, 117)
        Me.cellAS.Name = "cellAS"
        Me.cellAS.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAS.Size = New System.Drawing.Size(150, 25)
        Me.cellAS.StylePriority.UseBorders = False
        Me.cellAS.StylePriority.UseFont = False
        Me.cellAS.StylePriority.UseTextAlignment = False
        Me.cellAS.Text = "Authorized Signatory"
        Me.cellAS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'TOPrint4IxneLin
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.ReportHeader, Me.GroupHeader1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(50, 0, 60, 30)
        Me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Version = "8.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblGroupHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ToStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents FromStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TranferOutNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DateTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellToStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellFromStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTONumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblGroupHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents SerialNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ItemName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HSNCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents QTY As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents BaseValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSerialNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellItemName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHsnCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBaseValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tblFooter As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSSOR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAS As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTCV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalQuantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Total As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellUnitDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents UnitDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalCostValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TotalCostValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents MRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMRP As DevExpress.XtraReports.UI.XRTableCell

End Class

' Builds a printable transfer-out copy as a DevExpress report for one transaction, identified by
' the ITOPrint properties. Callers set those properties and then call CreatePrint. CreatePrint
' opens the connection, works out the store's number formats, fetches the header XML and creates
' the report object. It then runs GetStoreDetails, GetHeaderInformation and GetDetailsInformation
' in that order. The three helpers share the connection, header string and report through fields,
' so they only work after CreatePrint has set these up.
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4TOPrint
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports System.Text
Imports System.Xml

Public Class IxneLin
    Implements Fennoren.Shopaid.Interfaces.ITOPrint

    ''' <summary>
    ''' Opened by CreatePrint and used again by GetDetailsInformation for the detail query.
    ''' </summary>
    Dim Con As Common.DbConnection
    Dim Print_FilePath As String
    Dim Print_ImagePath As String
    Dim Print_Mode As String
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_ToStoreCode As Integer
    ''' <summary>
    ''' Its keys must match the parameter names the header and detail procedures expect. It is
    ''' rebuilt with the same five entries in CreatePrint and in GetDetailsInformation.
    ''' </summary>
    Dim ParamTable As Hashtable
    Dim Header As String
    Dim HeaderXML As XmlDocument
    Dim TOHeaderNode As XmlNode
    Dim StoreAddress As StringBuilder
    Dim ToStoreAddress As StringBuilder
    Dim DS As DataSet
    ''' <summary>
    ''' The report being filled. CreatePrint creates it before any helper runs, because each helper
    ''' writes into its cells.
    ''' </summary>
    Dim RptTO As TOPrint4IxneLin
    Dim CurBrandStoreName As String
    Dim StoreXML As XmlDocument
    Dim StoreNode As XmlNode
    Dim StoreDetails As String
    Dim ToStoreXML As XmlDocument
    Dim ToStoreNode As XmlNode
    Dim ToStoreDetails As String

    Dim Precision As String
    Dim Precision4Qty As String
    Dim CurStore As Store

    ''' <summary>
    ''' Running sums filled by GetDetailsInformation. As fields they start at zero on a new
    ''' instance, and nothing in this class clears them.
    ''' </summary>
    Dim TotalTCV As Double
    Dim TotalQuantity As Double

    Public Property FilePath() As String Implements Interfaces.ITOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property
    Public Property ImagePath() As String Implements Interfaces.ITOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property
    Public Property Mode() As String Implements Interfaces.ITOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property
    Public Property StoreCode() As Integer Implements Interfaces.ITOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    Public Property TerminalNumber() As Integer Implements Interfaces.ITOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    Public Property TransactionDate() As Date Implements Interfaces.ITOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property
    Public Property TransactionNumber() As Integer Implements Interfaces.ITOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property
    Public Property TransactionSeries() As String Implements Interfaces.ITOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property
    Public Property ToStoreCode() As Integer Implements Interfaces.ITOPrint.ToStoreCode
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal value As Integer)
            Print_ToStoreCode = value
        End Set
    End Property
    Public Property Type() As String Implements Interfaces.ITOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
    Public Sub New()
    End Sub
    ''' <summary>
    ''' Returns the filled report typed as Object. The connection is opened only when it is not
    ''' already open. Any exception from the setup or the three helpers reaches the caller.
    ''' </summary>
    Function CreatePrint() As Object Implements Interfaces.ITOPrint.CreatePrint
        Try
            Con = Helper.GetConnection
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If

            ' The store is looked up with a filter expression built from the numeric store code.
            CurStore = New Store("StoreCode = " & Print_StoreCode, Con)
            Precision = Helper.GetPrecision4FormatFnc(CurStore.Precision)
            Precision4Qty = Helper.GetPrecision4XtraReportQty(Con, False, Print_StoreCode, False, Nothing, False, Nothing)

            ParamTable = New Hashtable
            ParamTable.Add("ToDate", Print_TransactionDate)
            ParamTable.Add("ToNumber", Print_TransactionNumber)
            ParamTable.Add("ToStore", Print_ToStoreCode)
            ParamTable.Add("FromStore", Print_StoreCode)
            ParamTable.Add("ToSeries", Print_TransactionSeries)

            ' Only the XML text is fetched here. GetHeaderInformation parses it once the report
            ' exists.
            Header = ToPrintHelper.GetTransferOutCopyHeader4Print(Con, ParamTable, Precision, Precision4Qty)
            RptTO = New TOPrint4IxneLin
            ' GetDetailsInformation runs last, so its computed totals replace the header's
            ' Quantity and TransactionAmount values in the same cells.
            GetStoreDetails()
            GetHeaderInformation()
            GetDetailsInformation()
        Catch ex As Exception
            Throw ex
        End Try
        Return RptTO
    End Function
    ''' <summary>
    ''' Fills the from-store and to-store cells from two calls to the same store-details procedure.
    ''' A reply without a StoreDetails element counts as an error, and its text is raised with the
    ''' procedure name attached.
    ''' </summary>
    Sub GetStoreDetails()
        Try
            StoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            ' A successful reply is XML. Any other text is taken as the procedure's error message.
            If StoreDetails.Contains("<StoreDetails>") Then
                StoreXML = New XmlDocument()
                StoreXML.LoadXml(StoreDetails)
            Else
                Throw New ApplicationException(StoreDetails & " - ssp_GetStoreDetails4PrintOut")
            End If
            StoreNode = StoreXML.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            ' The brand name is used when the StoreBrandName attribute exists; otherwise the plain
            ' StoreName is used.
            If StoreNode.Attributes("StoreBrandName") IsNot Nothing AndAlso StoreNode.Attributes("StoreBrandName").Value IsNot Nothing Then
                CurBrandStoreName = StoreNode.Attributes("StoreBrandName").Value
            Else
                CurBrandStoreName = StoreNode.Attributes("StoreName").Value
            End If
            StoreAddress = New StringBuilder
            StoreAddress.Append(CurBrandStoreName & vbCrLf)
            ' The cell holds the name, a blank line and the Type text, for example name, CRLF,
            ' CRLF, "Transfer Out Copy", CRLF.
            StoreAddress.Append(vbCrLf & Print_Type & vbCrLf)
            RptTO.cellStore.Text = StoreAddress.ToString
            RptTO.cellFromStore.Text = StoreNode.Attributes("StoreName").Value

            'ToStore Details
            ToStoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_ToStoreCode)
            ' The destination store goes through the same success check as the source store above.
            If ToStoreDetails.Contains("<StoreDetails>") Then
                ToStoreXML = New XmlDocument()
                ToStoreXML.LoadXml(ToStoreDetails)
            Else
                Throw New ApplicationException(ToStoreDetails & " - ssp_GetStoreDetails4PrintOut")
            End If
            ToStoreAddress = New StringBuilder
            ToStoreNode = ToStoreXML.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            ToStoreAddress.Append(ToStoreNode.Attributes("StoreName").Value & vbCrLf)
            ' Empty address lines are skipped. Each line that is kept ends with a comma and a line
            ' break, so only the filled lines appear.
            If ToStoreNode.Attributes("Address1").Value <> "" Then
                ToStoreAddress.Append(ToStoreNode.Attributes("Address1").Value & "," & vbCrLf)
            End If
            If ToStoreNode.Attributes("Address2").Value <> "" Then
                ToStoreAddress.Append(ToStoreNode.Attributes("Address2").Value & "," & vbCrLf)
            End If
            If ToStoreNode.Attributes("Address3").Value <> "" Then
                ToStoreAddress.Append(ToStoreNode.Attributes("Address3").Value & "," & vbCrLf)
            End If
            ' The last line always joins city and pincode with " - ", even when one of them is
            ' empty.
            ToStoreAddress.Append(ToStoreNode.Attributes("CityName").Value & " - " & ToStoreNode.Attributes("Pincode").Value & vbCrLf)
            RptTO.cellToStore.Text = ToStoreAddress.ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Parses the header XML fetched in CreatePrint. It raises "No Records" when no TransferOutCopy
    ''' element is present, for example when the transaction does not exist.
    ''' </summary>
    Sub GetHeaderInformation()
        Try
            If Header.Contains("<TransferOutCopy>") Then
                HeaderXML = New XmlDocument()
                HeaderXML.LoadXml(Header)
            Else
                Throw New ApplicationException("No Records")
            End If

            TOHeaderNode = HeaderXML.DocumentElement.SelectSingleNode("//TransferOutCopy/TransferOut")

            ' Each attribute is optional. When one is missing, its cell keeps its designed text.
            If TOHeaderNode.Attributes("TransferOutDate") IsNot Nothing Then RptTO.cellDate.Text = TOHeaderNode.Attributes("TransferOutDate").Value
            If TOHeaderNode.Attributes("TransferOutNo") IsNot Nothing Then RptTO.cellTONumber.Text = TOHeaderNode.Attributes("TransferOutNo").Value
            ' GetDetailsInformation overwrites these two cells with totals summed from the detail
            ' rows.
            If TOHeaderNode.Attributes("Quantity") IsNot Nothing Then RptTO.cellTotalQuantity.Text = TOHeaderNode.Attributes("Quantity").Value
            If TOHeaderNode.Attributes("TransactionAmount") IsNot Nothing Then RptTO.cellTCV.Text = TOHeaderNode.Attributes("TransactionAmount").Value
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Loads the line items into a DataSet, binds the report's detail cells to the ProductDetail
    ''' table and writes totals computed from the rows.
    ''' </summary>
    Sub GetDetailsInformation()
        Try
            ParamTable = New Hashtable
            ParamTable.Add("ToDate", Print_TransactionDate)
            ParamTable.Add("ToNumber", Print_TransactionNumber)
            ParamTable.Add("ToStore", Print_ToStoreCode)
            ParamTable.Add("FromStore", Print_StoreCode)
            ParamTable.Add("ToSeries", Print_TransactionSeries)
            DS = New DataSet

            ' The procedure fills DS. The totals loop below reads DS.Tables(0), so the first table
            ' must hold the Quantity and TransactionAmount columns.
            Helper.GetResult(Con, ParamTable, "ssp_TransferOutCopyDetailXML4Print", True, Nothing, DS, Nothing, Nothing)

            RptTO.DataSource = DS
            ' With DataMember set, the detail band repeats once per ProductDetail row.
            RptTO.DataMember = "ProductDetail"

            Dim DR As DataRow
            ' Binding paths take the form table.column relative to DS, so renaming a column in the
            ' procedure's output breaks the matching cell.
            RptTO.cellSerialNumber.DataBindings.Add("Text", DS, "ProductDetail.SNo")
            RptTO.cellItemName.DataBindings.Add("Text", DS, "ProductDetail.ProductName")
            RptTO.cellHsnCode.DataBindings.Add("Text", DS, "ProductDetail.HSNCode")
            RptTO.cellMRP.DataBindings.Add("Text", DS, "ProductDetail.MRP")
            RptTO.cellQty.DataBindings.Add("Text", DS, "ProductDetail.Quantity")
            RptTO.cellUnitDescription.DataBindings.Add("Text", DS, "ProductDetail.UnitDescription")
            RptTO.cellBaseValue.DataBindings.Add("Text", DS, "ProductDetail.GrossAmount")
            RptTO.cellTotalCostValue.DataBindings.Add("Text", DS, "ProductDetail.TransactionAmount")
            RptTO.cellMRP.DataBindings.Add("Text", DS, "ProductDetail.MRP")

            ' CDbl throws on a DBNull value, so every row needs both Quantity and
            ' TransactionAmount.
            For Each DR In DS.Tables(0).Rows
                TotalQuantity += CDbl(DR("Quantity"))
                TotalTCV += CDbl(DR("TransactionAmount"))
            Next
            ' "Fixed" always gives two decimals: quantities 2 and 3.5 sum to 5.5 and print as
            ' "5.50". This ignores the Precision4Qty computed in CreatePrint.
            RptTO.cellTotalQuantity.Text = Format(TotalQuantity, "Fixed")
            RptTO.cellTCV.Text = Format(TotalTCV, "Fixed")
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class

Imports System.Xml
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4TOPrint
    Public Class ToPrintHelper
        ''' <summary>
        ''' The transfer-out header XML that ssp_TransferOutCopyHeaderXML4Print returns for these named arguments,
        ''' with Quantity formatted by the report pattern QtyPrecision and TransactionAmount by the Format() pattern
        ''' Precision. It is empty when there is no such transfer.
        ''' </summary>
        Public Shared Function GetTransferOutCopyHeader4Print(ByVal Con As Common.DbConnection, ByVal Params As Hashtable, ByVal Precision As String, ByVal QtyPrecision As String) As String
            Dim Header As String = Helper.GetResult(Con, Params, "ssp_TransferOutCopyHeaderXML4Print", False, Nothing, Nothing, Nothing, Nothing)
            If Header = "" Then Return Header
            Dim HeaderXML As New XmlDocument
            HeaderXML.LoadXml(Header)
            Dim Node As XmlNode = HeaderXML.SelectSingleNode("//TransferOutCopy/TransferOut")
            Node.Attributes("Quantity").Value = String.Format(QtyPrecision, CDbl(Node.Attributes("Quantity").Value))
            Node.Attributes("TransactionAmount").Value = Format(CDbl(Node.Attributes("TransactionAmount").Value), Precision)
            Return HeaderXML.OuterXml
        End Function
    End Class
End Namespace

Imports System.Configuration
Imports System.Net
Imports Xunit

Public Class PageTests
    <Fact>
    Public Sub ThePageShowsTheTransferOutCopy()
        Dim Page As String = New WebClient().DownloadString(ConfigurationManager.AppSettings("PageUrl"))
        Assert.Contains("Fennoren Fresh", Page)
        Assert.Contains("Sunflower Oil 1 L", Page)
        Assert.Contains("49.50", Page)
        Assert.Contains("9723.00", Page)
    End Sub
End Class

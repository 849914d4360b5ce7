''' <summary>
''' Picks a print format of this project by its class name, such as "IxneLin".
''' </summary>
Public Class TOPrintFormatFactory
    Public Shared Function PlugFormat(ByVal FormatName As String) As Fennoren.Shopaid.Interfaces.ITOPrint
        Dim FormatType As Type = GetType(TOPrintFormatFactory).Assembly.GetType(GetType(TOPrintFormatFactory).Namespace & "." & FormatName, True)
        Return CType(Activator.CreateInstance(FormatType), Fennoren.Shopaid.Interfaces.ITOPrint)
    End Function
End Class

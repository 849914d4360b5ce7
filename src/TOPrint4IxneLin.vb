Partial Public Class TOPrint4IxneLin

End Class

Namespace Shopaid.Data4Sql
    ''' <summary>
    ''' A currency; the bill print declares one and reads nothing of it.
    ''' </summary>
    Public Class Currency
    End Class
End Namespace
